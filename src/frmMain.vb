' Runs a desktop calculator that has a paper-style tape and a grid of conversion factors loaded
' from an XML file. Digit keys build up the number in the display text. Each operator key folds
' the displayed number into the accumulator, using the operator still pending from the previous
' key, through eval, writes a line to the tape, and then becomes the new pending operator. The
' equals key finishes the calculation. The fields curr_op, accumulator and startNewNumber are the
' shared state that every key handler reads and updates. Memory is a separate register that only
' the M keys touch.
Imports System.Xml

Public Class frmMain

    ''' <summary>
    ''' The values stand for the pending operator. None means no left operand is waiting, and eval
    ''' then returns its first argument unchanged.
    ''' </summary>
    Private Enum Ops As Short
        None = 0
        Add = 1
        Subtract = 2
        Multiply = 3
        Divide = 4
    End Enum

    ''' <summary>
    ''' The operator that is applied the next time an operator key or equals is pressed. It is reset
    ''' to None by equals and by C.
    ''' </summary>
    Dim curr_op As Ops = Ops.None
    Dim memory As Double = 0
    ''' <summary>
    ''' Holds the left operand or the running result. The display is usually set from this value
    ''' after an operator key is pressed.
    ''' </summary>
    Dim accumulator As Double = 0
    ''' <summary>
    ''' When True, the next digit replaces the display instead of being appended to it. Operators,
    ''' equals, CE and C set it to True.
    ''' </summary>
    Dim startNewNumber As Boolean = True

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim xmlDataFileReader As XmlReader
        ' The relative file name is resolved against the process's current directory, not the
        ' folder of the executable.
        xmlDataFileReader = XmlReader.Create("ConversionTable.xml", New XmlReaderSettings)

        Dim DS As DataSet
        DS = New DataSet()
        DS.ReadXml(xmlDataFileReader)
        xmlDataFileReader.Close()

        dgConversions.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        ' Only the first table that DataSet infers from the XML is shown, and SendToCalc reads its
        ' "factor" column.
        dgConversions.DataSource = DS.Tables(0)

        txbDisplay.Text = accumulator
    End Sub

    ''' <summary>
    ''' This needs a column named "factor"; with no selected row it does nothing. Full-row, single
    ''' selection keeps SelectedRows(0) to one row.
    ''' </summary>
    Private Sub SendToCalc(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendToCalc.Click
        If dgConversions.SelectedRows.Count = 0 Then Exit Sub
        'Get selected cell from the datagridview and put it into the calculator
        txbDisplay.Text = dgConversions.SelectedRows(0).Cells("factor").Value

        ' Setting this to False makes digits typed next extend the factor, so "1.5" followed by 2
        ' gives "1.52".
        startNewNumber = False
    End Sub

    Private Sub ClearEntry(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCE.Click
        txbDisplay.Text = "0"
        ' Only the display is cleared, so the pending operator and the accumulator survive, and 2
        ' + 9 CE 3 = still gives 5.
        startNewNumber = True
    End Sub


    Private Sub ClearMemory(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMC.Click
        memory = 0
    End Sub

    Private Sub ReadMemory(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMR.Click
        txbDisplay.Text = memory
        ' Typing a digit after a recall appends it to the recalled value.
        startNewNumber = False
    End Sub

    Private Sub StoreInMemory(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMS.Click
        Dim d As Double
        ' If the display cannot be parsed, for example when it shows "-" after a backspace, memory
        ' is set to 0.
        If Double.TryParse(txbDisplay.Text, d) Then
            memory = d
        Else
            memory = 0
        End If
    End Sub

    Private Sub MemAdd(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMPlus.Click
        ' This uses Visual Basic's implicit conversion of the display text to Double, whereas
        ' StoreInMemory uses TryParse.
        memory += txbDisplay.Text
    End Sub

    Private Sub MemMinus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMMinus.Click
        memory -= txbDisplay.Text
    End Sub

    Private Sub ClearTape(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearTape.Click
        txbTape.Text = ""
    End Sub

    Private Sub numberEntered(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn7.Click, btn6.Click, btn5.Click, btn4.Click, btn9.Click, btn8.Click, btn1.Click, btn2.Click, btn3.Click, btn0.Click, btnDecimal.Click
        If startNewNumber Then txbDisplay.Text = "0" 'Clear the display so you don't have numbers in the wrong places

        ' If the display already contains a decimal point, the Else branch runs; no button matches
        ' there, so the key appends nothing. Right after an operator, "." gives "0.".
        If sender Is btnDecimal And Not txbDisplay.Text.Contains(".") Then
            txbDisplay.Text &= "."
            startNewNumber = False
        Else
            ' A display of "0." is not equal to "0", so typing 5 after it builds "0.5".
            If txbDisplay.Text = "0" Then txbDisplay.Text = "" ' Allows you to press a number without getting 02 instead of 2
            If sender Is btn0 Then
                txbDisplay.Text &= "0"
            ElseIf sender Is btn1 Then
                txbDisplay.Text &= "1"
            ElseIf sender Is btn2 Then
                txbDisplay.Text &= "2"
            ElseIf sender Is btn3 Then
                txbDisplay.Text &= "3"
            ElseIf sender Is btn4 Then
                txbDisplay.Text &= "4"
            ElseIf sender Is btn5 Then
                txbDisplay.Text &= "5"
            ElseIf sender Is btn6 Then
                txbDisplay.Text &= "6"
            ElseIf sender Is btn7 Then
                txbDisplay.Text &= "7"
            ElseIf sender Is btn8 Then
                txbDisplay.Text &= "8"
            ElseIf sender Is btn9 Then
                txbDisplay.Text &= "9"
            End If
            startNewNumber = False
        End If

    End Sub

    Private Sub Back(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        ' Removes the last character. Emptying the display, as in "7" → "", falls back to "0".
        txbDisplay.Text = txbDisplay.Text.Substring(0, txbDisplay.Text.Length - 1)
        If txbDisplay.Text.Length = 0 Then
            txbDisplay.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' The unary keys replace the display, and the accumulator only when no operator is pending, so
    ''' a pending left operand is kept. They leave curr_op and startNewNumber as they are.
    ''' Math.Sqrt of a negative gives NaN, which is shown and taped as is.
    ''' </summary>
    Private Sub Sqrt(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSqrt.Click
        Dim d As Double
        If Double.TryParse(txbDisplay.Text, d) Then
            If curr_op = Ops.None Then accumulator = Math.Sqrt(d)
            txbDisplay.Text = Math.Sqrt(d)
            ' The tape records the input operand rather than the result. The other unary keys do
            ' the same.
            txbTape.Text &= d & " sqrt" & vbCrLf
        End If
    End Sub

    Private Sub FlipSign(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSign.Click
        Dim d As Double
        If Double.TryParse(txbDisplay.Text, d) Then
            If curr_op = Ops.None Then accumulator = d * -1
            txbDisplay.Text = d * -1
            txbTape.Text &= d & " * -1" & vbCrLf
        End If
    End Sub

    Private Sub Percent(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPct.Click
        Dim d As Double
        If Double.TryParse(txbDisplay.Text, d) Then
            If curr_op = Ops.None Then accumulator = d / 100
            txbDisplay.Text = d / 100
            txbTape.Text &= d & " %" & vbCrLf
        End If
    End Sub

    Private Sub Inverse(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInverse.Click
        Dim d As Double
        If Double.TryParse(txbDisplay.Text, d) Then
            ' This is plain Double division, not eval, so an input of 0 gives Infinity rather than
            ' 0.
            If curr_op = Ops.None Then accumulator = 1 / d
            txbDisplay.Text = 1 / d
            txbTape.Text &= "1 / " & d & vbCrLf
        End If
    End Sub

    ''' <summary>
    ''' Chaining example: 2 + 3 + folds eval(2, 3, Add) = 5 into the accumulator. Pressing + again
    ''' with no digits reuses the displayed 5, which gives 10.
    ''' </summary>
    Private Sub Add(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim d As Double
        If Double.TryParse(txbDisplay.Text, d) Then
            If curr_op = Ops.None Then
                accumulator = d
            Else
                accumulator = eval(accumulator, d, curr_op)
            End If
            txbTape.Text &= d & " +" & vbCrLf
            curr_op = Ops.Add
            txbDisplay.Text = accumulator
            startNewNumber = True
        End If
    End Sub

    ''' <summary>
    ''' This folds the operands the same way Add does. Only the tape symbol and the new pending
    ''' operator differ.
    ''' </summary>
    Private Sub Subtract(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSub.Click
        Dim d As Double
        If Double.TryParse(txbDisplay.Text, d) Then
            If curr_op = Ops.None Then
                accumulator = d
            Else
                accumulator = eval(accumulator, d, curr_op)
            End If
            txbTape.Text &= d & " -" & vbCrLf
            curr_op = Ops.Subtract
            txbDisplay.Text = accumulator
            startNewNumber = True
        End If
    End Sub

    ''' <summary>
    ''' Uses the same fold as Add. For example, 2 + 3 * runs the pending Add first, giving 5, so the
    ''' keys are evaluated left to right with no operator precedence.
    ''' </summary>
    Private Sub Multiply(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMult.Click
        Dim d As Double
        If Double.TryParse(txbDisplay.Text, d) Then
            If curr_op = Ops.None Then
                accumulator = d
            Else
                accumulator = eval(accumulator, d, curr_op)
            End If
            txbTape.Text &= d & " *" & vbCrLf
            curr_op = Ops.Multiply
            txbDisplay.Text = accumulator
            startNewNumber = True
        End If
    End Sub

    ''' <summary>
    ''' Uses the same fold as Add. A later divide by 0 goes through eval, which yields 0.
    ''' </summary>
    Private Sub Divide(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDiv.Click
        Dim d As Double
        If Double.TryParse(txbDisplay.Text, d) Then
            If curr_op = Ops.None Then
                accumulator = d
            Else
                accumulator = eval(accumulator, d, curr_op)
            End If
            txbTape.Text &= d & " /" & vbCrLf
            curr_op = Ops.Divide
            txbDisplay.Text = accumulator
            startNewNumber = True
        End If
    End Sub

    Private Sub EqualSign(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEquals.Click
        Dim d As Double
        If Double.TryParse(txbDisplay.Text, d) Then
            ' With no pending operator, eval returns the accumulator, so after 2 + 3 = 5, typing 7
            ' then = shows 5 again.
            accumulator = eval(accumulator, d, curr_op)

            If curr_op <> Ops.None Then
                ' The tape gets the last operand, a rule line, the result and a blank line. With
                ' no pending operator, only the rule line and the result are written.
                txbTape.Text &= d & vbCrLf & "-------------------" & vbCrLf & accumulator & vbCrLf & vbCrLf
            Else
                txbTape.Text &= "-------------------" & vbCrLf & accumulator & vbCrLf & vbCrLf
            End If

            curr_op = Ops.None
            txbDisplay.Text = accumulator
            startNewNumber = True
        End If
    End Sub

    Private Sub ClearAll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC.Click
        ' Memory and the tape are left untouched.
        curr_op = Ops.None
        accumulator = 0
        startNewNumber = True
        txbDisplay.Text = accumulator
    End Sub

    ''' <summary>
    ''' The left operand comes first, so Subtract gives a - b and Divide gives a / b. For example, 8
    ''' / 2 = 4.
    ''' </summary>
    Private Shared Function eval(ByVal a As Double, ByVal b As Double, ByVal op As Ops) As Double
        Select Case op
            Case Ops.Add
                Return (a + b)
            Case Ops.Subtract
                Return (a - b)
            Case Ops.Multiply
                Return (a * b)
            Case Ops.Divide
                ' Division by zero returns 0 instead of Infinity, so 5 / 0 = shows 0.
                If b <> 0.0# Then
                    Return (a / b)
                Else
                    Return (0)
                End If
            ' Covers None, returning the left operand unchanged.
            Case Else
                Return (a)
        End Select
    End Function

    'Scroll the tape
    Private Sub txbTape_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txbTape.TextChanged
        ' Putting the caret at the end before scrolling keeps the newest tape line in view after
        ' each append.
        txbTape.SelectionStart = txbTape.Text.Length
        txbTape.ScrollToCaret()
    End Sub
End Class
