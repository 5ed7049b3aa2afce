'Each test shows frmMain as the program does (Load reads ConversionTable.xml from the working
'directory) and presses its own buttons.
Public Class FrmMainTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of this class for every test, so each test gets its own fresh
    ''' form with empty memory and tape.
    ''' </summary>
    Private ReadOnly form As New QSCalc.frmMain

    Public Sub New()
        ' Show raises the form's Load event, which fills the conversion grid before any test body
        ' runs.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Looks only among the form's direct child controls, so a control placed inside a container
    ''' would not be found by name.
    ''' </summary>
    Private Function Ctl(ByVal name As String) As Control
        Return form.Controls(name)
    End Function

    Private Sub Press(ByVal ParamArray buttons As String())
        For Each b In buttons
            ' PerformClick runs each button's Click handler synchronously, so the presses take
            ' effect in the order given.
            CType(Ctl(b), Button).PerformClick()
        Next
    End Sub

    Private ReadOnly Property Display As String
        Get
            Return Ctl("txbDisplay").Text
        End Get
    End Property

    Private ReadOnly Property Tape As String
        Get
            Return Ctl("txbTape").Text
        End Get
    End Property

    <Fact>
    Public Sub StartLoadsTheConversionTableAndShowsZero()
        Dim grid = CType(Ctl("dgConversions"), DataGridView)
        Assert.Equal(5, grid.Rows.Count)
        Assert.Equal("2.54", grid.Rows(0).Cells("factor").Value)
        Assert.Equal(DataGridViewSelectionMode.FullRowSelect, grid.SelectionMode)
        Assert.Equal("0", Display)
    End Sub

    <Fact>
    Public Sub SendToCalculatorPutsTheSelectedFactorInTheDisplay()
        ' Nothing has been selected yet, so the factor sent is the first row's value, 2.54.
        Press("btnSendToCalc")
        Assert.Equal("2.54", Display)
        Dim grid = CType(Ctl("dgConversions"), DataGridView)
        grid.Rows(1).Selected = True
        Press("btnSendToCalc", "btn5")
        ' A digit pressed after a send is appended, so row 1's 0.3048 becomes 0.30485.
        Assert.Equal("0.30485", Display)
        grid.ClearSelection()
        ' With no row selected, sending leaves the cleared display at 0.
        Press("btnCE", "btnSendToCalc")
        Assert.Equal("0", Display)
    End Sub

    <Fact>
    Public Sub DigitsDecimalBackAndClearEntryEditTheDisplay()
        ' The leading 0 is dropped once 7 is typed.
        Press("btn0", "btn7", "btnDecimal", "btn2", "btn5")
        Assert.Equal("7.25", Display)
        Press("btnBack")
        Assert.Equal("7.2", Display)
        Press("btnCE")
        Assert.Equal("0", Display)
        Press("btn3")
        Assert.Equal("3", Display)
    End Sub

    <Fact>
    Public Sub OperatorsEvaluateLeftToRightOntoTheTape()
        ' Pressing an operator finishes the pending one (2 + 3 = 5) before storing the new one, so
        ' 2 + 3 * 4 gives 20, not 14.
        Press("btn2", "btnAdd", "btn3", "btnMult")
        Assert.Equal("5", Display)
        Press("btn4", "btnEquals")
        Assert.Equal("20", Display)
        ' The tape lists each operand with its operator, then a dashed line, the result and a
        ' blank line.
        Assert.Equal("2 +|3 *|4|-------------------|20||", Tape.Replace(vbCrLf, "|"))
        Press("btn9", "btnSub", "btn4", "btnDiv", "btn2", "btnEquals")
        Assert.Equal("2.5", Display)
    End Sub

    <Fact>
    Public Sub UnaryKeysActOnTheDisplayAndWriteTheTape()
        Press("btn9", "btnSqrt")
        Assert.Equal("3", Display)
        Press("btnCE", "btn5", "btnSign")
        Assert.Equal("-5", Display)
        Press("btnCE", "btn5", "btn0", "btnPct")
        Assert.Equal("0.5", Display)
        Press("btnCE", "btn4", "btnInverse")
        Assert.Equal("0.25", Display)
        Assert.Equal("9 sqrt|5 * -1|50 %|1 / 4|", Tape.Replace(vbCrLf, "|"))
        ' Square root acts on the current entry (9 becomes 3) while the pending addition waits,
        ' giving 2 + 3 = 5.
        Press("btnCE", "btn2", "btnAdd", "btn9", "btnSqrt", "btnEquals")
        Assert.Equal("5", Display)
    End Sub

    <Fact>
    Public Sub MemoryKeysStoreRecallAddSubtractAndClear()
        Press("btn5", "btnMS", "btnCE", "btn3", "btnMPlus", "btnCE", "btnMR")
        Assert.Equal("8", Display)
        Press("btnCE", "btn2", "btnMMinus", "btnCE", "btnMR")
        Assert.Equal("6", Display)
        Press("btnMC", "btnMR")
        Assert.Equal("0", Display)
    End Sub

    <Fact>
    Public Sub ClearKeepsMemoryAndTapeAndClearTapeEmptiesIt()
        ' Pressing 2 after MS appends to the 7 instead of starting a new entry, which gives 72.
        Press("btn7", "btnMS", "btn2", "btnAdd", "btn1")
        Press("btnC")
        Assert.Equal("0", Display)
        Assert.Equal("72 +" & vbCrLf, Tape)
        ' The caret is expected at the end of the tape.
        Assert.Equal(Tape.Length, CType(Ctl("txbTape"), TextBox).SelectionStart)
        Press("btn4", "btnEquals")
        Assert.Equal("0", Display)
        Press("btnMR")
        Assert.Equal("7", Display)
        Press("btnClearTape")
        Assert.Equal("", Tape)
    End Sub

    <Fact>
    Public Sub ErrorPathsThatTheCodeChecks()
        ' With a non-numeric display, operators, square root, equals and MS change neither the
        ' display nor the tape, and MR then gives 0.
        Ctl("txbDisplay").Text = "x"
        Press("btnAdd", "btnSqrt", "btnEquals", "btnMS")
        Assert.Equal("x", Display)
        Assert.Equal("", Tape)
        Press("btnMR")
        Assert.Equal("0", Display)

        ' Backspacing the only digit leaves 0.
        Press("btnCE", "btn8", "btnBack")
        Assert.Equal("0", Display)

        ' The second decimal point is ignored.
        Press("btn1", "btnDecimal", "btn5", "btnDecimal", "btn2")
        Assert.Equal("1.52", Display)

        ' Dividing by zero shows 0.
        Press("btnDiv", "btn0", "btnEquals")
        Assert.Equal("0", Display)
    End Sub
End Class
