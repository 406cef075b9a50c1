' Reads rate and hours from the text boxes on each button click, computes pay through FuncPay and
' appends it to the list box.
Public Class FrmProc

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click

        Dim intHours As Integer
        Dim curPay As Decimal
        Dim decPayHr As Decimal

        intHours = CInt(txtHrs.Text)
        decPayHr = CDec(txtPayHr.Text)

        curPay = FuncPay(intHours, decPayHr)
        lstPay.Items.Add("The pay is: " & curPay)
    End Sub

    Public Function FuncPay(ByVal intHrs As Integer, ByVal decPayHr As Decimal) As Decimal
        If intHrs > 40 Then
            ' First 40 hours at the plain rate, the rest at 1.5 times; for example, 45 hours at 10
            ' gives 400 + 75 = 475.
            Return (decPayHr * 40) + (intHrs - 40) * decPayHr * 1.5
        Else
            Return (intHrs * decPayHr)
        End If

    End Function

End Class
