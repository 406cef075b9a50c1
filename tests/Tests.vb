' Drives each part's real form under a display: fills its boxes, clicks its button or menu item
' and checks what it shows. Prints "N passed, N failed" and exits non-zero on a failure.
Module Tests

    Private passed As Integer
    Private failed As Integer

    Private Sub Check(ByVal name As String, ByVal expected As String, ByVal actual As String)
        If expected = actual Then
            passed += 1
        Else
            failed += 1
            Console.WriteLine("FAIL " & name & ": expected [" & expected & "] got [" & actual & "]")
        End If
    End Sub

    Private Function Items(ByVal list As ListBox) As String
        Dim lines As New List(Of String)
        For Each item As Object In list.Items
            lines.Add(CStr(item))
        Next
        Return String.Join("|", lines)
    End Function

    ' Clicks Calculate Pay on the form with the given boxes and returns the list, or the exception's type.
    Private Function Calc(ByVal form As Form, ByVal payHr As String, ByVal hrs As String) As String
        Dim btnCalc As Button = form.Controls("btnCalc")
        Dim lstPay As ListBox = form.Controls("lstPay")
        form.Show()
        form.Controls("txtPayHr").Text = payHr
        form.Controls("txtHrs").Text = hrs
        Try
            btnCalc.PerformClick()
        Catch ex As Exception
            Return ex.GetType().Name & Items(lstPay)
        End Try
        Return Items(lstPay)
    End Function

    Private Function Menu(ByVal form As menuintro.frmMenu, ByVal item As MenuItem, ByVal num1 As String, ByVal num2 As String) As String
        form.txtNum1.Text = num1
        form.txtNum2.Text = num2
        item.PerformClick()
        Return form.lblAns.Text
    End Function

    <STAThread()> Sub Main()
        Check("001 pay", "Code multiplies hours by pay per hour|Pay per hour from sub:  30|The pay from sub is: 300|Pay per hour from click event:  15|The pay from click event is: 150",
              Calc(New procbyval1.FrmProc, "15", "10"))

        Dim f2 As New funcif2.FrmProc
        Check("002 overtime", "The pay is: 475", Calc(f2, "10", "45"))
        Check("002 exactly 40", "The pay is: 475|The pay is: 400", Calc(f2, "10", "40"))

        Dim f3 As New funcbyref.FrmProc
        Check("003 overtime", "The pay is: 950|The pay per hour is: 20", Calc(f3, "20", "45"))
        Check("003 rate raised by reference", "The pay is: 950|The pay per hour is: 20|The pay is: 660|The pay per hour is: 22",
              Calc(f3, "12", "30"))

        Dim f4 As New menuintro.frmMenu
        f4.Show()
        Check("004 menu", "9 5 -5 14 3.5", String.Join(" ", Menu(f4, f4.mnuAdd, "7", "2"), Menu(f4, f4.mnuNum2fromNum1, "7", "2"),
              Menu(f4, f4.mnuNum1fromNum2, "7", "2"), Menu(f4, f4.mnuMult, "7", "2"), Menu(f4, f4.mnuDiv, "7", "2")))

        ' Error paths: an empty hours box throws a conversion error before anything is listed;
        ' a blank second box makes Divide show infinity.
        Check("empty hours", "InvalidCastException InvalidCastException InvalidCastException",
              String.Join(" ", Calc(New procbyval1.FrmProc, "15", ""), Calc(New funcif2.FrmProc, "15", ""), Calc(New funcbyref.FrmProc, "15", "")))
        Check("004 divide by blank", "Infinity", Menu(f4, f4.mnuDiv, "7", ""))

        Console.WriteLine(passed & " passed, " & failed & " failed")
        If failed > 0 Then Environment.Exit(1)
    End Sub

End Module
