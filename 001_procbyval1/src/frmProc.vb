' Reads hours and rate from the text boxes on each click, then appends a note, a doubled-rate
' result from CalcPay and the click handler's own result to the list, in that order.
Public Class FrmProc

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region " Main Routine"
    <STAThread()> Shared Sub Main()
        Application.Run(New FrmProc)
    End Sub
#End Region

#Region "Click event procedures"
    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        Dim intHrs As Integer
        Dim decPayHr As Decimal

        'input
        intHrs = txtHrs.Text
        ' Both text assignments convert implicitly, so non-numeric or empty input raises a
        ' conversion exception before anything is listed.
        decPayHr = txtPayHr.Text

        'Processing
        Directions()  'Call the Directions procedure
        ' CalcPay gets copies, so decPayHr is unchanged afterwards: 10 hours at 15 lists 30 and
        ' 300 from the sub, then 15 and 150 here.
        CalcPay(intHrs, decPayHr) 'calculate 
        lstPay.Items.Add("Pay per hour from click event:  " & decPayHr)
        lstPay.Items.Add("The pay from click event is: " & (intHrs * decPayHr))
    End Sub
#End Region

#Region "Sub and Function procedures"
    'you end with a sub or a function and create a remark.
    Sub Directions() 'call with Directions()

        lstPay.Items.Add("Code multiplies hours by pay per hour")
    End Sub

    Sub CalcPay(ByVal intHrs As Integer, ByVal decPayHr As Decimal)
        ' Doubles only this ByVal copy of the rate.
        decPayHr = decPayHr * 2
        lstPay.Items.Add("Pay per hour from sub:  " & decPayHr)
        Dim decPayHrsWorked As Decimal
        decPayHrsWorked = intHrs * decPayHr
        lstPay.Items.Add("The pay from sub is: " & decPayHrsWorked)
    End Sub
#End Region

End Class
