Public Class frmMain

    'program variables
    Dim LeftCharacters As String = ""
    Dim CenterCharacters As String = ""
    Dim RightCharacters As String = ""
    Dim InputLength As Integer = 0

    'STRING HELPER OBJECT
    Dim MyHelper As New StringHelper

    Private Sub nudCharacters_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudCharacters.ValueChanged
        'Three main tasks occur in this routine
        '1) Uses the StringHelper class to get the characters
        '2) Displays the characters for the left, center, and right labels
        '3) Updates those labels when the up-down button is selected

        'Need to make sure we don't display more characters than are in the string

        DetermineInputLength()
        ' Clear the old message before the check, not after it. ErrorChecker may set a new
        ' message, and clearing it afterwards would hide it at once.
        RecallErrorMessage()
        ErrorChecker()
        ' These run only after ErrorChecker has brought the value down to the text length, because
        ' Substring throws when asked for more characters than the string holds. The labels
        ' refresh only when the value changes; editing the text alone does not update them.
        DisplayLeftCharacters()
        DisplayCenterCharacters()
        DisplayRightCharacters()

    End Sub

    Private Sub DisplayLeftCharacters()
        'This sub handles the left characters
        'uses string handling class to get the left character

        'GET THE LEFT CHARACTERS WITH A SIMPLE CALL TO THE 
        'STRING HELPER OBJECT - THE ENUM OPTION HAS TO BE SET
        'APPROPRIATELY OR IT WILL GIVE AN ERROR.
        'In this example, we are requesting the Left characters

        LeftCharacters = MyHelper.GetCharacters(txtInput.Text, _
           StringHelper.GetCharacterOptions.Left, _
                                                Convert.ToInt32(nudCharacters.Value))

        'DISPLAY THESE new LEFT CHARACTERS IN LABEL
        lblLeftOutput.Text = LeftCharacters


    End Sub


    Private Sub DisplayCenterCharacters()
        'This sub handles the Center characters
        'uses string handling class to get the Center character

        'GET THE CENTER CHARACTERS WITH A SIMPLE CALL TO THE 
        'STRING HELPER OBJECT - THE ENUM OPTION HAS TO BE SET
        'APPROPRIATELY OR IT WILL GIVE AN ERROR.
        'In this example, we are requesting the CENTER characters

        CenterCharacters = MyHelper.GetCharacters(txtInput.Text, _
            StringHelper.GetCharacterOptions.Center, Convert.ToInt32(nudCharacters.Value))

        'DISPLAY THESE new CENTER CHARACTERS IN LABEL
        lblCenterOutput.Text = CenterCharacters


    End Sub


    Private Sub DisplayRightCharacters()
        'This sub handles the Right characters
        'uses string handling class to get the Right character

        'GET THE RIGHT CHARACTERS WITH A SIMPLE CALL TO THE 
        'STRING HELPER OBJECT - THE ENUM OPTION HAS TO BE SET
        'APPROPRIATELY OR IT WILL GIVE AN ERROR.
        'In this example, we are requesting the RIGHT characters

        RightCharacters = MyHelper.GetCharacters(txtInput.Text, _
            StringHelper.GetCharacterOptions.Right, Convert.ToInt32(nudCharacters.Value))

        'DISPLAY THESE new RIGHT CHARACTERS IN LABEL
        lblRightOutput.Text = RightCharacters


    End Sub

    Private Sub ErrorChecker()
        'Checks to see if number of characters selected is more than
        'number of characters in the input text
        'Remember that the input length can't exceed the nudCharacter.Maximum, but it 
        'CAN be less.

        If nudCharacters.Value > InputLength Then
            'Too many characters requested according to string length
            nudCharacters.Value -= 1
            ' The decrement above raises ValueChanged again. A nested pass re-checks and redraws
            ' before this message is set, so a value that is still too large keeps stepping down
            ' one at a time until it fits.
            ThrowErrorMessage()
        End If

    End Sub

    Private Sub DetermineInputLength()
        'Determines the length of the input string
        'and stores it into a variable
        'this variable will be used in error checking

        InputLength = txtInput.TextLength

    End Sub

    Private Sub ThrowErrorMessage()
        'Displays the error message in the label
        lblError.Text = "Too many characters requested!"
        lblError.BackColor = Color.Tomato

    End Sub

    Private Sub RecallErrorMessage()
        'Recalls the error message
        lblError.Text = ""
        lblError.BackColor = Color.Gainsboro

    End Sub

    Private Sub ClearAll()
        'Clear all the UI components
        'ALSO call the routine to reset all program variables

        For Each cntrol As Control In Me.Controls
            ' Only the three output labels are cleared, matched by name; Label1 to Label5 keep
            ' their captions. Me.Controls holds only the form's direct children.
            If TypeOf (cntrol) Is TextBox Then
                cntrol.Text = ""
            ElseIf TypeOf (cntrol) Is Label And cntrol.Name = "lblRightOutput" Then
                cntrol.Text = ""
            ElseIf TypeOf (cntrol) Is Label And cntrol.Name = "lblCenterOutput" Then
                cntrol.Text = ""
            ElseIf TypeOf (cntrol) Is Label And cntrol.Name = "lblLeftOutput" Then
                cntrol.Text = ""
            End If

        Next

        ' The text box is emptied first, so any ValueChanged raised here sees a length of 0 and
        ' shows empty results. If the value is already 0, no event fires, which is why the loop
        ' clears the output labels itself and the error message is recalled here.
        nudCharacters.Value = 0
        RecallErrorMessage()

        ResetVariables()

        txtInput.Focus()

    End Sub

    Private Sub ResetVariables()
        'Set all variables back to starting conditions
        'This just makes the code more modular

        LeftCharacters = ""
        CenterCharacters = ""
        RightCharacters = ""
        InputLength = 0

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        'Clear or reset all of the UI components and program variables
        ClearAll()


    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        'Closes the application
        Me.Close()
    End Sub
End Class
