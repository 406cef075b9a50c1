<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMenu
    Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer. 
	'Do not modify it using the code editor.
	Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
	Friend WithEvents mnuAdd As System.Windows.Forms.MenuItem
	Friend WithEvents mnuSub As System.Windows.Forms.MenuItem
	Friend WithEvents mnuMult As System.Windows.Forms.MenuItem
	Friend WithEvents mnuDiv As System.Windows.Forms.MenuItem
	Friend WithEvents txtNum1 As System.Windows.Forms.TextBox
	Friend WithEvents txtNum2 As System.Windows.Forms.TextBox
	Friend WithEvents lblAns As System.Windows.Forms.Label
	Friend WithEvents mnuNum2fromNum1 As System.Windows.Forms.MenuItem
	Friend WithEvents mnuNum1fromNum2 As System.Windows.Forms.MenuItem
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.MainMenu1 = New System.Windows.Forms.MainMenu
		Me.mnuAdd = New System.Windows.Forms.MenuItem
		Me.mnuSub = New System.Windows.Forms.MenuItem
		Me.mnuNum2fromNum1 = New System.Windows.Forms.MenuItem
		Me.mnuNum1fromNum2 = New System.Windows.Forms.MenuItem
		Me.mnuMult = New System.Windows.Forms.MenuItem
		Me.mnuDiv = New System.Windows.Forms.MenuItem
		Me.txtNum1 = New System.Windows.Forms.TextBox
		Me.txtNum2 = New System.Windows.Forms.TextBox
		Me.lblAns = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'MainMenu1
		'
		Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAdd, Me.mnuSub, Me.mnuMult, Me.mnuDiv})
		'
		'mnuAdd
		'
		Me.mnuAdd.Index = 0
		Me.mnuAdd.Text = "&Add"
		'
		'mnuSub
		'
		Me.mnuSub.Index = 1
		Me.mnuSub.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuNum2fromNum1, Me.mnuNum1fromNum2})
		Me.mnuSub.Text = "&Subtract"
		'
		'mnuNum2fromNum1
		'
		Me.mnuNum2fromNum1.Index = 0
		Me.mnuNum2fromNum1.Text = "Num2fromNum1"
		'
		'mnuNum1fromNum2
		'
		Me.mnuNum1fromNum2.Index = 1
		Me.mnuNum1fromNum2.Text = "Num1fromNum2"
		'
		'mnuMult
		'
		Me.mnuMult.Index = 2
		Me.mnuMult.Text = "&Multiply"
		'
		'mnuDiv
		'
		Me.mnuDiv.Index = 3
		Me.mnuDiv.Text = "&Divide"
		'
		'txtNum1
		'
		Me.txtNum1.Location = New System.Drawing.Point(80, 64)
		Me.txtNum1.Name = "txtNum1"
		Me.txtNum1.TabIndex = 0
		Me.txtNum1.Text = ""
		'
		'txtNum2
		'
		Me.txtNum2.Location = New System.Drawing.Point(80, 104)
		Me.txtNum2.Name = "txtNum2"
		Me.txtNum2.TabIndex = 1
		Me.txtNum2.Text = ""
		'
		'lblAns
		'
		Me.lblAns.ForeColor = System.Drawing.Color.Red
		Me.lblAns.Location = New System.Drawing.Point(80, 152)
		Me.lblAns.Name = "lblAns"
		Me.lblAns.Size = New System.Drawing.Size(100, 20)
		Me.lblAns.TabIndex = 2
		'
		'frmMenu
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(384, 266)
		Me.Controls.Add(Me.lblAns)
		Me.Controls.Add(Me.txtNum2)
		Me.Controls.Add(Me.txtNum1)
		Me.Menu = Me.MainMenu1
		Me.Name = "frmMenu"
		Me.Text = "Menu"
		Me.ResumeLayout(False)

	End Sub

End Class
