Partial Class FrmProc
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
    Friend WithEvents lblPayHr As System.Windows.Forms.Label
    Friend WithEvents lblHrs As System.Windows.Forms.Label
    Friend WithEvents txtPayHr As System.Windows.Forms.TextBox
    Friend WithEvents txtHrs As System.Windows.Forms.TextBox
    Friend WithEvents btnCalc As System.Windows.Forms.Button
    Friend WithEvents lstPay As System.Windows.Forms.ListBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblPayHr = New System.Windows.Forms.Label
        Me.lblHrs = New System.Windows.Forms.Label
        Me.txtPayHr = New System.Windows.Forms.TextBox
        Me.txtHrs = New System.Windows.Forms.TextBox
        Me.btnCalc = New System.Windows.Forms.Button
        Me.lstPay = New System.Windows.Forms.ListBox
        Me.SuspendLayout()
        '
        'lblPayHr
        '
        Me.lblPayHr.Location = New System.Drawing.Point(16, 16)
        Me.lblPayHr.Name = "lblPayHr"
        Me.lblPayHr.Size = New System.Drawing.Size(80, 24)
        Me.lblPayHr.TabIndex = 0
        Me.lblPayHr.Text = "Pay/Hour:"
        '
        'lblHrs
        '
        Me.lblHrs.Location = New System.Drawing.Point(24, 40)
        Me.lblHrs.Name = "lblHrs"
        Me.lblHrs.Size = New System.Drawing.Size(64, 32)
        Me.lblHrs.TabIndex = 1
        Me.lblHrs.Text = "Hours:"
        '
        'txtPayHr
        '
        Me.txtPayHr.Location = New System.Drawing.Point(96, 16)
        Me.txtPayHr.Name = "txtPayHr"
        Me.txtPayHr.Size = New System.Drawing.Size(88, 20)
        Me.txtPayHr.TabIndex = 2
        Me.txtPayHr.Text = ""
        '
        'txtHrs
        '
        Me.txtHrs.Location = New System.Drawing.Point(96, 40)
        Me.txtHrs.Name = "txtHrs"
        Me.txtHrs.Size = New System.Drawing.Size(88, 20)
        Me.txtHrs.TabIndex = 3
        Me.txtHrs.Text = ""
        '
        'btnCalc
        '
        Me.btnCalc.Location = New System.Drawing.Point(56, 72)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(176, 24)
        Me.btnCalc.TabIndex = 4
        Me.btnCalc.Text = "Calculate Pay"
        '
        'lstPay
        '
        Me.lstPay.Location = New System.Drawing.Point(16, 112)
        Me.lstPay.Name = "lstPay"
        Me.lstPay.Size = New System.Drawing.Size(264, 56)
        Me.lstPay.TabIndex = 5
        '
        'FrmProc
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(292, 174)
        Me.Controls.Add(Me.lstPay)
        Me.Controls.Add(Me.btnCalc)
        Me.Controls.Add(Me.txtHrs)
        Me.Controls.Add(Me.txtPayHr)
        Me.Controls.Add(Me.lblHrs)
        Me.Controls.Add(Me.lblPayHr)
        Me.Name = "FrmProc"
        Me.Text = "Procedures"
        Me.ResumeLayout(False)

    End Sub

End Class
