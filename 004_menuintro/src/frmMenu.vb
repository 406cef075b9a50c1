' Each menu item reads the two number boxes, applies its arithmetic operation, and shows the
' result in the answer label; Main runs the form.
Partial Class frmMenu

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

	End Sub

	Private Sub mnuAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAdd.Click
		' Val reads only the leading number, so "12abc" gives 12 and blank text gives 0.
		lblAns.Text = Val(txtNum1.Text) + Val(txtNum2.Text)
	End Sub

	Private Sub mnuMult_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuMult.Click
		lblAns.Text = Val(txtNum1.Text) * Val(txtNum2.Text)
	End Sub

	Private Sub mnuDiv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuDiv.Click
		' Val returns Double, so a zero divisor shows Infinity or NaN rather than raising an
		' error.
		lblAns.Text = Val(txtNum1.Text) / Val(txtNum2.Text)
	End Sub

	Private Sub mnuNum2fromNum1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNum2fromNum1.Click
		lblAns.Text = Val(txtNum1.Text) - Val(txtNum2.Text)
	End Sub

	Private Sub mnuNum1fromNum2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNum1fromNum2.Click
		' Operands are reversed here, so 5 and 8 give 3.
		lblAns.Text = Val(txtNum2.Text) - Val(txtNum1.Text)
	End Sub


	Public Shared Sub Main()
		Application.Run(New frmMenu)
	End Sub
End Class
