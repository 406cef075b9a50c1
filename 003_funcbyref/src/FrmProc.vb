Public Class FrmProc

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(New FrmProc)
    End Sub

    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        Dim intHrs As Integer
        Dim decPayHr As Decimal
        Dim decAmt As Decimal

        ' Empty or non-numeric text throws here, since nothing catches the conversion.
        intHrs = CType(txtHrs.Text, Integer)
        decPayHr = CType(txtPayHr.Text, Decimal)

        ' Exactly 40 hours takes the regular path, not overtime.
        If intHrs > 40 Then

            decAmt = FuncOvt(intHrs, decPayHr)

        Else

            ' decPayHr is passed ByRef, so FuncPay's raised rate replaces the entered one.
            decAmt = FuncPay(intHrs, decPayHr)

        End If

        lstPay.Items.Add("The pay is: " & decAmt)
        ' Shows the entered rate after overtime, or the raised rate otherwise.
        lstPay.Items.Add("The pay per hour is: " & decPayHr)

    End Sub

    Public Function FuncPay(ByRef intHrs As Integer, ByRef decPayHr As Decimal) As Decimal

        ' The raise writes back to the caller; e.g. 30 hours at 12 gives rate 22 and pay 660.
        decPayHr = decPayHr + 10

        Return (intHrs * decPayHr)

    End Function

    Public Function FuncOvt(ByRef intHrs As Integer, ByRef decPayHr As Decimal) As Decimal

        Dim decOvt As Decimal
        Dim decReg As Decimal

        decReg = 40 * decPayHr
        ' E.g. 45 hours at 20 gives 800 regular plus 5 × 20 × 1.5 = 150, so pay 950.
        decOvt = (intHrs - 40) * decPayHr * 1.5

        Return decReg + decOvt


    End Function
End Class
