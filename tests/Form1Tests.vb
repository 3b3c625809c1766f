Imports Npgsql
Imports Solomon.Kernel

''' <summary>Form1 opened as Sub Main opens it, on the database that XCRDCHK_DB names.</summary>
Public Class Form1Tests

	''' <summary>
	''' There is no column list, so values follow the table's column order; the tests read the third
	''' as credit limit and the fourth as balance.
	''' </summary>
	Private Const TwoRows As String = "INSERT INTO XCIT_FASTCRDCHK VALUES " &
		"('C001', 'Acme Ltd', 5000, 1200.5, 0, 'SYSADMIN', 'XCRDCHK', 0), " &
		"('C002', 'Beta Co', 800, 750.25, 1, 'SYSADMIN', 'XCRDCHK', 0)"

	Private Shared Function Sql(text As String) As Object
		' Pooling is off so each helper connection really closes and never shows in the connection
		' count.
		Using connection As New NpgsqlConnection(Environment.GetEnvironmentVariable("XCRDCHK_DB") & ";Pooling=false")
			connection.Open()
			Using command As New NpgsqlCommand(text, connection)
				Return command.ExecuteScalar()
			End Using
		End Using
	End Function

	''' <summary>Opens Form1 on the given rows and hands it to the test, then closes it.</summary>
	Private Shared Sub Open(rows As String, test As Action(Of Form1))
		Sql("DELETE FROM XCIT_FASTCRDCHK")
		If rows IsNot Nothing Then Sql(rows)
		Dim form As New Form1()
		Try
			form.Show()
			' Lets the queued Load and Shown work run before the test inspects the form.
			Application.DoEvents()
			test(form)
		Finally
			' Closing still succeeds after a refused blank because the kernel's FormClosing
			' handler clears Cancel.
			form.Close()
		End Try
	End Sub

	''' <summary>Types the ID into Customer ID and tabs out of it.</summary>
	Private Shared Sub EnterCustomerId(form As Form1, id As String)
		form.cCustid.Focus()
		form.cCustid.Text = id
		' Moving focus on fires Validating on Customer ID, which runs the key lookup.
		form.SelectNextControl(form.cCustid, True, True, True, True)
		Application.DoEvents()
	End Sub

	''' <summary>Customer ID, Name, Credit Limit and Balance as the screen shows them.</summary>
	Private Shared Function Shown(form As Form1) As String()
		Return {form.cCustid.Text, form.cCustName.Text, form.cCreditlimit.Text, form.cBalances.Text}
	End Function

	<Fact>
	Public Sub OpeningShowsFirstRowAndLoadsEveryRowInTheGrid()
		Open(TwoRows, Sub(form)
			' CStr formats the expected numbers as the screen's CStr does, so the check holds
			' under any culture.
			Assert.Equal({"C001", "Acme Ltd", CStr(5000.0), CStr(1200.5)},
				Shown(form))
			Assert.Same(form.cCustid, form.ActiveControl)
			' The kernel starts at 255, so 0 means all eight button bits were cleared.
			Assert.Equal(0, VBTools.ButtonStates)
			Assert.Equal(2, form.DslGrid1.Rows.Count)
			Assert.Equal("C002", form.DslGrid1.Rows(1).Cells("Custid").Value)
			Assert.Equal("Beta Co", form.DslGrid1.Rows(1).Cells("Custname").Value)
		End Sub)
	End Sub

	<Fact>
	Public Sub OpeningWithAnEmptyTableLeavesTheGridEmpty()
		Open(Nothing, Sub(form)
			Assert.Equal(0, form.DslGrid1.Rows.Count)
			Assert.Equal("", form.cCustid.Text)
		End Sub)
	End Sub

	<Fact>
	Public Sub ShownGivesTheTemplateDialogTheLevelsAndTellsAnAppServerShell()
		' This is shared module state, cleared so an earlier test's message can't satisfy this
		' one.
		VBTools.LastSWimMessage = Nothing
		Open(Nothing, Sub(form)
			Assert.Equal("LEVEL0;N", form.DynamicsSLTemplateDialog.Application_Levels)
			Assert.Equal({"LEVEL0"}, form.DynamicsSLTemplateDialog.lstLevels.Items.Cast(Of String)())
			Assert.Equal(0, VBTools.LastSWimMessage.Msg)
		End Sub)
		VBTools.IS_AppServer = True
		Try
			Open(Nothing, Sub(form) Assert.Equal((form.Handle, 37396), VBTools.LastSWimMessage))
		Finally
			VBTools.IS_AppServer = False
		End Try
	End Sub

	<Fact>
	Public Sub ClosingEndsTheScreensConnection()
		Const Connections As String = "SELECT count(*) FROM pg_stat_activity WHERE datname = current_database() AND pid <> pg_backend_pid()"
		Open(Nothing, Sub(form) Assert.Equal(1L, Sql(Connections)))
		' The server may drop the closed backend a little later, so poll for up to five seconds.
		Dim deadline = Now.AddSeconds(5)
		While CLng(Sql(Connections)) > 0 AndAlso Now < deadline
			Threading.Thread.Sleep(100)
		End While
		Assert.Equal(0L, Sql(Connections))
	End Sub

	<Fact>
	Public Sub LeavingCustomerIdShowsThatCustomer()
		Open(TwoRows, Sub(form)
			EnterCustomerId(form, "C002")
			Assert.Equal({"C002", "Beta Co", CStr(800.0), CStr(750.25)},
				Shown(form))
		End Sub)
	End Sub

	<Fact>
	Public Sub AnUnknownCustomerIdBlanksTheFieldsAndABlankOneIsRefused()
		Open(TwoRows, Sub(form)
			' No row is found: each field is reset from the null record, then the typed ID is put
			' back, so the numbers show CStr(0.0).
			EnterCustomerId(form, "ZZ")
			Assert.Equal({"ZZ", "", CStr(0.0), CStr(0.0)},
				Shown(form))
			Assert.Equal(2, form.DslGrid1.Rows.Count)
			' A blank with Blankerr set cancels validation, so focus stays and an error is set.
			EnterCustomerId(form, "")
			Assert.Same(form.cCustid, form.ActiveControl)
			Assert.NotEqual("", VBTools.FieldErrors.GetError(form.cCustid))
		End Sub)
	End Sub

End Class
