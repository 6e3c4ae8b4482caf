' Forms share one display, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FrmMainTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for each fact, so every test gets its own form,
    ''' shown in the constructor and disposed afterwards.
    ''' </summary>
    Private ReadOnly Form As New frmMain

    Public Sub New()
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    Private ReadOnly Property Input As TextBox
        Get
            ' The string indexer searches only the form's direct children, so a renamed or nested
            ' control comes back as Nothing and the test fails on first use.
            Return DirectCast(Form.Controls("txtInput"), TextBox)
        End Get
    End Property

    Private ReadOnly Property Characters As NumericUpDown
        Get
            Return DirectCast(Form.Controls("nudCharacters"), NumericUpDown)
        End Get
    End Property

    Private Function Shown(Name As String) As String
        Return Form.Controls(Name).Text
    End Function

    Private Function Outputs() As String()
        ' The order here is left, center, right, which the expected arrays in the tests follow.
        Return {Shown("lblLeftOutput"), Shown("lblCenterOutput"), Shown("lblRightOutput")}
    End Function

    <Fact>
    Public Sub ShowsLeftCenterAndRightCharacters()
        Input.Text = "HarryPotter"
        Characters.Value = 5
        ' "HarryPotter" has 11 characters, so the center start is 11/2 - 5/2 = 3, giving "ryPot",
        ' while the right output is the last five characters.
        Assert.Equal({"Harry", "ryPot", "otter"}, Outputs())
    End Sub

    <Fact>
    Public Sub TooManyCharactersStepsBackAndWarns()
        Dim ErrorLabel = Form.Controls("lblError")
        Input.Text = "abc"
        ' Five is more than the three characters present, so the form pulls the count back to 3,
        ' shows the red warning and outputs the whole text three times.
        Characters.Value = 5
        Assert.Equal(3D, Characters.Value)
        Assert.Equal("Too many characters requested!", ErrorLabel.Text)
        Assert.Equal(Color.Tomato, ErrorLabel.BackColor)
        Assert.Equal({"abc", "abc", "abc"}, Outputs())

        ' A count within the text length clears the warning and restores the grey background.
        Characters.Value = 2
        Assert.Equal("", ErrorLabel.Text)
        Assert.Equal(Color.Gainsboro, ErrorLabel.BackColor)

        Input.Text = ""
        ' With empty input even one character is too many, so the count drops to 0.
        Characters.Value = 1
        Assert.Equal(0D, Characters.Value)
        Assert.Equal("Too many characters requested!", ErrorLabel.Text)
    End Sub

    <Fact>
    Public Sub ClearEmptiesInputAndOutputsButKeepsCaptions()
        Dim ClearButton = DirectCast(Form.Controls("btnClear"), Button)
        Dim ErrorLabel = Form.Controls("lblError")
        Input.Text = "HarryPotter"
        Characters.Value = 5
        ClearButton.PerformClick()
        Assert.Equal(0D, Characters.Value)
        Assert.Equal("", Input.Text)
        Assert.Equal({"", "", ""}, Outputs())
        ' Clear resets only the input, the count and the outputs, while the static captions keep
        ' their text.
        Assert.Equal({"Input String", "Display # of Char", "Center", "Left", "Right"},
                     {Shown("Label1"), Shown("Label2"), Shown("Label3"), Shown("Label4"), Shown("Label5")})

        ' With the input now empty, a count of 1 raises the warning, which Clear must also reset.
        Characters.Value = 1
        ClearButton.PerformClick()
        Assert.Equal("", ErrorLabel.Text)
        Assert.Equal(Color.Gainsboro, ErrorLabel.BackColor)
    End Sub

End Class
