' Sets up a screen bound to the XCIT_FASTCRDCHK table and fills its grid with the table's rows.
' Load registers the buffer, opens a cursor, initializes the screen and builds the grid before
' fetching. Showing the form localizes its template dialog, and closing it exits the screen.
Imports Solomon.Kernel
Imports Solomon.Kernel.App
Imports Solomon.Kernel.DAC
Imports Solomon.Kernel.DataBaseDriver
Imports Solomon.Kernel.DES
Imports Solomon.Kernel.Method
Imports Solomon.Kernel.sySqlBook

Partial Friend Class Form1

	Protected m_IsInitializing As Boolean

	Protected ReadOnly Property IsInitializing() As Boolean

		Get
			Return m_IsInitializing
		End Get
	End Property

	Public MemHandle As Short
	Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Call VBTools.ApplInit()
		Call VBTools.SetAddr(0, "bXCIT_FASTCRDCHK", bXCIT_FASTCRDCHK, nXCIT_FASTCRDCHK)
		Call VBTools.SqlCursorEx(CSR_XCIT_FASTCRDCHK, 0, "CSR_XCIT_FASTCRDCHK", "XCIT_FASTCRDCHK", "XCIT_FASTCRDCHK")
		VBTools.serr1 = VBTools.SqlFetch1(CSR_XCIT_FASTCRDCHK, "sELECT * FROM XCIT_FASTCRDCHK ", bXCIT_FASTCRDCHK)
		VBTools.ScreenInit()
		' The returned handle links the grid to the cursor and buffer. MLoad and MDisplay take it,
		' so it must be set before they run.
		MemHandle = VBTools.DetailSetup(CSR_XCIT_FASTCRDCHK, DslGrid1, VBTools.PNULL, bXCIT_FASTCRDCHK, VBTools.PNULL, VBTools.PNULL, VBTools.PNULL)

		Call VBTools.ApplSetfocus(cCustid)
		Call VBTools.SetButton(255, True, False)
		Dim strSQL As String

		strSQL = "select * from XCIT_FASTCRDCHK"

		VBTools.serr3 = VBTools.SqlFetch1(CSR_XCIT_FASTCRDCHK, strSQL, bXCIT_FASTCRDCHK)
		' Rows are loaded and displayed only when this fetch returns zero; any other result leaves
		' the grid unfilled.
		If VBTools.serr3 = 0 Then
			Call VBTools.MLoad(MemHandle, CSR_XCIT_FASTCRDCHK)
			Call VBTools.MDisplay(MemHandle)
		End If

	End Sub
	Private Sub Form1_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
		Call VBTools.ScreenExit("", "")

	End Sub
	<System.Diagnostics.DebuggerNonUserCode()>
	Public Sub New()

		MyBase.New()
		' The flag is true only while InitializeComponent runs, so IsInitializing reports
		' construction in progress.
		m_IsInitializing = True
		InitializeComponent()
		m_IsInitializing = False


	End Sub
	Private Sub Form1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
		If VBTools.IS_AppServer Then
			Call VBTools.SendMessage_to_SWim(Me.Handle, 37396, 0, 0)
		End If

		DynamicsSLTemplateDialog.Application_Levels = Update1.Levels
		DynamicsSLTemplateDialog.Localize()

	End Sub
	Public DynamicsSLTemplateDialog As New My.DynamicsSLTemplateForm

	Public Event QuickPrint(eventSender As Object, eventArgs As System.EventArgs)
End Class
