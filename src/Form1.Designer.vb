<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Friend Class Form1

	Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerNonUserCode()>
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)

		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)

	End Sub
	Public WithEvents Update1 As Microsoft.Dynamics.SL.Controls.DSLUpdate
	Public ToolTip1 As System.Windows.Forms.ToolTip
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	Private components As System.ComponentModel.IContainer
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()

		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.Update1 = New Microsoft.Dynamics.SL.Controls.DSLUpdate()
		Me.SAFHelpProvider = New System.Windows.Forms.HelpProvider()
		Me.lblCustName = New System.Windows.Forms.Label()
		Me.cCustName = New Microsoft.Dynamics.SL.Controls.DSLMaskedText()
		Me.lblCreditlimit = New System.Windows.Forms.Label()
		Me.cCreditlimit = New Microsoft.Dynamics.SL.Controls.DSLFloat()
		Me.lblBalance = New System.Windows.Forms.Label()
		Me.lblCreditHold = New System.Windows.Forms.Label()
		Me.cCreditHold = New Microsoft.Dynamics.SL.Controls.DSLCheck()
		Me.lblCustid = New System.Windows.Forms.Label()
		Me.cCustid = New Microsoft.Dynamics.SL.Controls.DSLMaskedText()
		Me.Groupbox1 = New System.Windows.Forms.GroupBox()
		Me.cmdClearall = New System.Windows.Forms.Button()
		Me.cCrtd_User = New Microsoft.Dynamics.SL.Controls.DSLMaskedText()
		Me.cmdSelectall = New System.Windows.Forms.Button()
		Me.lblCrtd_User = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.cCrtd_Prog = New Microsoft.Dynamics.SL.Controls.DSLMaskedText()
		Me.lblCrtd_Prog = New System.Windows.Forms.Label()
		Me.cCrtd_Datetime = New Microsoft.Dynamics.SL.Controls.DSLDate()
		Me.lblcrtd_datetime = New System.Windows.Forms.Label()
		Me.cBalances = New Microsoft.Dynamics.SL.Controls.DSLFloat()
		Me.DslGrid1 = New Microsoft.Dynamics.SL.Controls.DSLGrid()
		CType(Me.Update1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Groupbox1.SuspendLayout()
		CType(Me.DslGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'Update1
		'
		Me.Update1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
		Me.Update1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Update1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Update1.Image = CType(resources.GetObject("Update1.Image"), System.Drawing.Image)
		Me.Update1.Levels = "LEVEL0;N"
		Me.Update1.Location = New System.Drawing.Point(437, 12)
		Me.Update1.Name = "Update1"
		Me.Update1.Size = New System.Drawing.Size(25, 25)
		Me.Update1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.Update1.TabIndex = 0
		Me.Update1.TabStop = False
		Me.Update1.Visible = False
		'
		'lblCustName
		'
		Me.lblCustName.AutoSize = True
		Me.lblCustName.Location = New System.Drawing.Point(10, 42)
		Me.lblCustName.Name = "lblCustName"
		Me.lblCustName.Size = New System.Drawing.Size(63, 13)
		Me.lblCustName.TabIndex = 3
		Me.lblCustName.Text = "CustName :"
		'
		'cCustName
		'
		Me.cCustName.Enabled = False
		Me.cCustName.FieldName = """bXCIT_FASTCRDCHK.Custname""; 0; 0; 60"
		Me.cCustName.Heading = "Name"
		Me.cCustName.Location = New System.Drawing.Point(97, 39)
		Me.cCustName.Mask = "xxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxxx"
		Me.cCustName.Name = "cCustName"
		Me.cCustName.Size = New System.Drawing.Size(187, 21)
		Me.cCustName.TabIndex = 4
		Me.cCustName.TextLength = 60
		'
		'lblCreditlimit
		'
		Me.lblCreditlimit.AutoSize = True
		Me.lblCreditlimit.Location = New System.Drawing.Point(10, 67)
		Me.lblCreditlimit.Name = "lblCreditlimit"
		Me.lblCreditlimit.Size = New System.Drawing.Size(67, 13)
		Me.lblCreditlimit.TabIndex = 5
		Me.lblCreditlimit.Text = "Credit Limit :"
		'
		'cCreditlimit
		'
		Me.cCreditlimit.Enabled = False
		Me.cCreditlimit.FieldName = """bXCIT_FASTCRDCHK.creditlimit""; 0; 0; 8"
		Me.cCreditlimit.Heading = "Credit Limit"
		Me.cCreditlimit.Location = New System.Drawing.Point(97, 64)
		Me.cCreditlimit.Name = "cCreditlimit"
		Me.cCreditlimit.Size = New System.Drawing.Size(73, 19)
		Me.cCreditlimit.TabIndex = 6
		Me.cCreditlimit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'lblBalance
		'
		Me.lblBalance.AutoSize = True
		Me.lblBalance.Location = New System.Drawing.Point(10, 92)
		Me.lblBalance.Name = "lblBalance"
		Me.lblBalance.Size = New System.Drawing.Size(51, 13)
		Me.lblBalance.TabIndex = 7
		Me.lblBalance.Text = "Balance :"
		'
		'lblCreditHold
		'
		Me.lblCreditHold.AutoSize = True
		Me.lblCreditHold.Location = New System.Drawing.Point(10, 117)
		Me.lblCreditHold.Name = "lblCreditHold"
		Me.lblCreditHold.Size = New System.Drawing.Size(67, 13)
		Me.lblCreditHold.TabIndex = 9
		Me.lblCreditHold.Text = "Credit Hold :"
		Me.lblCreditHold.Visible = False
		'
		'cCreditHold
		'
		Me.cCreditHold.Default = "0; ""0""; 0; 127; 0"
		Me.cCreditHold.FieldName = """bXCIT_FASTCRDCHK.CreditHold""; 0; 0; 4"
		Me.cCreditHold.Heading = "CREDIT HOLD"
		Me.cCreditHold.Location = New System.Drawing.Point(97, 114)
		Me.cCreditHold.Name = "cCreditHold"
		Me.cCreditHold.Size = New System.Drawing.Size(16, 24)
		Me.cCreditHold.TabIndex = 10
		Me.cCreditHold.UseVisualStyleBackColor = True
		Me.cCreditHold.Visible = False
		'
		'lblCustid
		'
		Me.lblCustid.AutoSize = True
		Me.lblCustid.Location = New System.Drawing.Point(10, 17)
		Me.lblCustid.Name = "lblCustid"
		Me.lblCustid.Size = New System.Drawing.Size(44, 13)
		Me.lblCustid.TabIndex = 1
		Me.lblCustid.Text = "CustID:"
		'
		'cCustid
		'
		Me.cCustid.BackColor = System.Drawing.SystemColors.Window
		Me.cCustid.Blankerr = True
		Me.cCustid.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.cCustid.FieldName = """bXCIT_FASTCRDCHK.Custid""; 0; 0; 15"
		Me.cCustid.Heading = "Customer ID"
		Me.cCustid.Level = "0,k"
		Me.cCustid.Location = New System.Drawing.Point(97, 14)
		Me.cCustid.Mask = "UUUUUUUUUUUUUUU"
		Me.cCustid.Name = "cCustid"
		Me.cCustid.PV = """XCIT_FASTCRDCHK_PV"", "
		Me.cCustid.Size = New System.Drawing.Size(83, 21)
		Me.cCustid.TabIndex = 2
		Me.cCustid.TextLength = 15
		'
		'Groupbox1
		'
		Me.Groupbox1.Controls.Add(Me.cmdClearall)
		Me.Groupbox1.Controls.Add(Me.cCrtd_User)
		Me.Groupbox1.Controls.Add(Me.cmdSelectall)
		Me.Groupbox1.Controls.Add(Me.lblCrtd_User)
		Me.Groupbox1.Controls.Add(Me.Label1)
		Me.Groupbox1.Controls.Add(Me.cCrtd_Prog)
		Me.Groupbox1.Controls.Add(Me.lblCrtd_Prog)
		Me.Groupbox1.Controls.Add(Me.cCrtd_Datetime)
		Me.Groupbox1.Controls.Add(Me.lblcrtd_datetime)
		Me.Groupbox1.Controls.Add(Me.cBalances)
		Me.Groupbox1.Controls.Add(Me.DslGrid1)
		Me.Groupbox1.Controls.Add(Me.lblCustName)
		Me.Groupbox1.Controls.Add(Me.cCustid)
		Me.Groupbox1.Controls.Add(Me.cCustName)
		Me.Groupbox1.Controls.Add(Me.lblCustid)
		Me.Groupbox1.Controls.Add(Me.cCreditHold)
		Me.Groupbox1.Controls.Add(Me.lblCreditHold)
		Me.Groupbox1.Controls.Add(Me.lblCreditlimit)
		Me.Groupbox1.Controls.Add(Me.cCreditlimit)
		Me.Groupbox1.Controls.Add(Me.lblBalance)
		Me.Groupbox1.Location = New System.Drawing.Point(0, 0)
		Me.Groupbox1.Name = "Groupbox1"
		Me.Groupbox1.Size = New System.Drawing.Size(474, 442)
		Me.Groupbox1.TabIndex = 15
		Me.Groupbox1.TabStop = False
		'
		'cmdClearall
		'
		Me.cmdClearall.Location = New System.Drawing.Point(290, 68)
		Me.cmdClearall.Name = "cmdClearall"
		Me.cmdClearall.Size = New System.Drawing.Size(75, 23)
		Me.cmdClearall.TabIndex = 17
		Me.cmdClearall.Text = "&Clear All"
		Me.cmdClearall.UseVisualStyleBackColor = True
		Me.cmdClearall.Visible = False
		'
		'cCrtd_User
		'
		Me.cCrtd_User.FieldName = """bXCIT_FASTCRDCHK.Crtd_User""; 0; 0; 10"
		Me.cCrtd_User.Location = New System.Drawing.Point(97, 189)
		Me.cCrtd_User.Mask = "xxxxxxxxxx"
		Me.cCrtd_User.Name = "cCrtd_User"
		Me.cCrtd_User.Size = New System.Drawing.Size(83, 20)
		Me.cCrtd_User.TabIndex = 20
		Me.cCrtd_User.TextLength = 10
		Me.cCrtd_User.Visible = False
		'
		'cmdSelectall
		'
		Me.cmdSelectall.Location = New System.Drawing.Point(290, 39)
		Me.cmdSelectall.Name = "cmdSelectall"
		Me.cmdSelectall.Size = New System.Drawing.Size(75, 23)
		Me.cmdSelectall.TabIndex = 16
		Me.cmdSelectall.Text = "&Select All"
		Me.cmdSelectall.UseVisualStyleBackColor = True
		Me.cmdSelectall.Visible = False
		'
		'lblCrtd_User
		'
		Me.lblCrtd_User.AutoSize = True
		Me.lblCrtd_User.Location = New System.Drawing.Point(11, 191)
		Me.lblCrtd_User.Name = "lblCrtd_User"
		Me.lblCrtd_User.Size = New System.Drawing.Size(63, 13)
		Me.lblCrtd_User.TabIndex = 19
		Me.lblCrtd_User.Text = "Crtd_User :"
		Me.lblCrtd_User.Visible = False
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Location = New System.Drawing.Point(19, 198)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(0, 13)
		Me.Label1.TabIndex = 18
		'
		'cCrtd_Prog
		'
		Me.cCrtd_Prog.FieldName = """bXCIT_FASTCRDCHK.Crtd_Prog""; 0; 0; 8"
		Me.cCrtd_Prog.Location = New System.Drawing.Point(97, 164)
		Me.cCrtd_Prog.Mask = "xxxxxxxx"
		Me.cCrtd_Prog.Name = "cCrtd_Prog"
		Me.cCrtd_Prog.Size = New System.Drawing.Size(83, 20)
		Me.cCrtd_Prog.TabIndex = 17
		Me.cCrtd_Prog.TextLength = 8
		Me.cCrtd_Prog.Visible = False
		'
		'lblCrtd_Prog
		'
		Me.lblCrtd_Prog.AutoSize = True
		Me.lblCrtd_Prog.Location = New System.Drawing.Point(10, 165)
		Me.lblCrtd_Prog.Name = "lblCrtd_Prog"
		Me.lblCrtd_Prog.Size = New System.Drawing.Size(63, 13)
		Me.lblCrtd_Prog.TabIndex = 16
		Me.lblCrtd_Prog.Text = "Crtd_Prog :"
		Me.lblCrtd_Prog.Visible = False
		'
		'cCrtd_Datetime
		'
		Me.cCrtd_Datetime.FieldName = """bXCIT_FASTCRDCHK.Crtd_Datetime""; 0; 0; 4"
		Me.cCrtd_Datetime.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!)
		Me.cCrtd_Datetime.Location = New System.Drawing.Point(97, 139)
		Me.cCrtd_Datetime.Name = "cCrtd_Datetime"
		Me.cCrtd_Datetime.Size = New System.Drawing.Size(83, 18)
		Me.cCrtd_Datetime.TabIndex = 15
		Me.cCrtd_Datetime.Visible = False
		'
		'lblcrtd_datetime
		'
		Me.lblcrtd_datetime.AutoSize = True
		Me.lblcrtd_datetime.Location = New System.Drawing.Point(10, 141)
		Me.lblcrtd_datetime.Name = "lblcrtd_datetime"
		Me.lblcrtd_datetime.Size = New System.Drawing.Size(84, 13)
		Me.lblcrtd_datetime.TabIndex = 14
		Me.lblcrtd_datetime.Text = "Crtd_Datetime :"
		Me.lblcrtd_datetime.Visible = False
		'
		'cBalances
		'
		Me.cBalances.Enabled = False
		Me.cBalances.FieldName = """bXCIT_FASTCRDCHK.Balances""; 0; 0; 8"
		Me.cBalances.Heading = "Balance"
		Me.cBalances.Location = New System.Drawing.Point(97, 89)
		Me.cBalances.Name = "cBalances"
		Me.cBalances.Size = New System.Drawing.Size(73, 19)
		Me.cBalances.TabIndex = 8
		Me.cBalances.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'DslGrid1
		'
		Me.DslGrid1.Location = New System.Drawing.Point(367, 262)
		Me.DslGrid1.Name = "DslGrid1"
		Me.DslGrid1.OcxState = CType(resources.GetObject("DslGrid1.OcxState"), System.Windows.Forms.AxHost.State)
		Me.DslGrid1.Size = New System.Drawing.Size(101, 31)
		Me.DslGrid1.SetSLDBNav(Me.DslGrid1, """XCIT_FASTCRDLOAD_SP"", ")
		Me.DslGrid1.TabIndex = 13
		'
		'Form1
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(474, 442)
		Me.Controls.Add(Me.Groupbox1)
		Me.Controls.Add(Me.Update1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Location = New System.Drawing.Point(4, 23)
		Me.Name = "Form1"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = "Customer Balance Maintenance(XC.RDC.HK)"
		CType(Me.Update1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Groupbox1.ResumeLayout(False)
		Me.Groupbox1.PerformLayout()
		CType(Me.DslGrid1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents SAFHelpProvider As System.Windows.Forms.HelpProvider
	Friend WithEvents lblCustName As System.Windows.Forms.Label
	Friend WithEvents cCustName As Microsoft.Dynamics.SL.Controls.DSLMaskedText
	Friend WithEvents lblCreditlimit As System.Windows.Forms.Label
	Friend WithEvents cCreditlimit As Microsoft.Dynamics.SL.Controls.DSLFloat
	Friend WithEvents lblBalance As System.Windows.Forms.Label
	Friend WithEvents lblCreditHold As System.Windows.Forms.Label
	Friend WithEvents lblCustid As System.Windows.Forms.Label
	Friend WithEvents cCustid As Microsoft.Dynamics.SL.Controls.DSLMaskedText
	Friend WithEvents Groupbox1 As System.Windows.Forms.GroupBox
	Friend WithEvents cCreditHold As Microsoft.Dynamics.SL.Controls.DSLCheck
	Friend WithEvents DslGrid1 As Microsoft.Dynamics.SL.Controls.DSLGrid
	Friend WithEvents cmdSelectall As System.Windows.Forms.Button
	Friend WithEvents cmdClearall As System.Windows.Forms.Button
	Friend WithEvents cBalances As Microsoft.Dynamics.SL.Controls.DSLFloat
	Friend WithEvents cCrtd_User As Microsoft.Dynamics.SL.Controls.DSLMaskedText
	Friend WithEvents lblCrtd_User As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents cCrtd_Prog As Microsoft.Dynamics.SL.Controls.DSLMaskedText
	Friend WithEvents lblCrtd_Prog As System.Windows.Forms.Label
	Friend WithEvents cCrtd_Datetime As Microsoft.Dynamics.SL.Controls.DSLDate
	Friend WithEvents lblcrtd_datetime As System.Windows.Forms.Label
End Class
