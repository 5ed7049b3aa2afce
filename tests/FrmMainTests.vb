'Each test shows frmMain as the program does (Load reads ConversionTable.xml from the working
'directory) and presses its own buttons.
Public Class FrmMainTests
    Implements IDisposable

    Private ReadOnly form As New QSCalc.frmMain

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Close()
        form.Dispose()
    End Sub

    Private Function Ctl(ByVal name As String) As Control
        Return form.Controls(name)
    End Function

    Private Sub Press(ByVal ParamArray buttons As String())
        For Each b In buttons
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
End Class
