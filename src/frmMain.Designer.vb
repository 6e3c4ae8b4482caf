<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtInput = New System.Windows.Forms.TextBox()
        Me.nudCharacters = New System.Windows.Forms.NumericUpDown()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.lblLeftOutput = New System.Windows.Forms.Label()
        Me.lblCenterOutput = New System.Windows.Forms.Label()
        Me.lblRightOutput = New System.Windows.Forms.Label()
        Me.lblError = New System.Windows.Forms.Label()
        CType(Me.nudCharacters, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Location = New System.Drawing.Point(21, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Input String"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(21, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 20)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Display # of Char"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Location = New System.Drawing.Point(21, 153)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 20)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Center"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Location = New System.Drawing.Point(21, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 20)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Left"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Location = New System.Drawing.Point(21, 201)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 20)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Right"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtInput
        '
        Me.txtInput.Location = New System.Drawing.Point(127, 9)
        Me.txtInput.MaxLength = 36
        Me.txtInput.Name = "txtInput"
        Me.txtInput.Size = New System.Drawing.Size(354, 20)
        Me.txtInput.TabIndex = 1
        '
        'nudCharacters
        '
        Me.nudCharacters.Location = New System.Drawing.Point(128, 56)
        Me.nudCharacters.Name = "nudCharacters"
        Me.nudCharacters.Size = New System.Drawing.Size(54, 20)
        Me.nudCharacters.TabIndex = 0
        Me.nudCharacters.TabStop = False
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(136, 246)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(106, 46)
        Me.btnClear.TabIndex = 2
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(271, 246)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(106, 46)
        Me.btnExit.TabIndex = 3
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'lblLeftOutput
        '
        Me.lblLeftOutput.BackColor = System.Drawing.Color.White
        Me.lblLeftOutput.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLeftOutput.Location = New System.Drawing.Point(128, 105)
        Me.lblLeftOutput.Name = "lblLeftOutput"
        Me.lblLeftOutput.Size = New System.Drawing.Size(354, 20)
        Me.lblLeftOutput.TabIndex = 0
        Me.lblLeftOutput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCenterOutput
        '
        Me.lblCenterOutput.BackColor = System.Drawing.Color.White
        Me.lblCenterOutput.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCenterOutput.Location = New System.Drawing.Point(128, 153)
        Me.lblCenterOutput.Name = "lblCenterOutput"
        Me.lblCenterOutput.Size = New System.Drawing.Size(354, 20)
        Me.lblCenterOutput.TabIndex = 0
        Me.lblCenterOutput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRightOutput
        '
        Me.lblRightOutput.BackColor = System.Drawing.Color.White
        Me.lblRightOutput.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRightOutput.Location = New System.Drawing.Point(128, 201)
        Me.lblRightOutput.Name = "lblRightOutput"
        Me.lblRightOutput.Size = New System.Drawing.Size(354, 20)
        Me.lblRightOutput.TabIndex = 0
        Me.lblRightOutput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblError
        '
        Me.lblError.Location = New System.Drawing.Point(203, 57)
        Me.lblError.Name = "lblError"
        Me.lblError.Size = New System.Drawing.Size(279, 20)
        Me.lblError.TabIndex = 0
        Me.lblError.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(498, 314)
        Me.Controls.Add(Me.lblError)
        Me.Controls.Add(Me.lblRightOutput)
        Me.Controls.Add(Me.lblCenterOutput)
        Me.Controls.Add(Me.lblLeftOutput)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.nudCharacters)
        Me.Controls.Add(Me.txtInput)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMain"
        Me.Text = "String Handler"
        CType(Me.nudCharacters, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtInput As System.Windows.Forms.TextBox
    Friend WithEvents nudCharacters As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents lblLeftOutput As System.Windows.Forms.Label
    Friend WithEvents lblCenterOutput As System.Windows.Forms.Label
    Friend WithEvents lblRightOutput As System.Windows.Forms.Label
    Friend WithEvents lblError As System.Windows.Forms.Label

End Class
