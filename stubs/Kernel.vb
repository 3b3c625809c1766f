' Stand-in for the host ERP's kernel (Solomon.Kernel), which can't be had here: the members that the
' screen and its data objects call, run on PostgreSQL through Npgsql in place of the host's database.
Imports Microsoft.Dynamics.SL.Controls
Imports Npgsql
Imports Row = System.Collections.Generic.Dictionary(Of String, Object)

Namespace Solomon.Kernel

	<AttributeUsage(AttributeTargets.Property)>
	Public Class DataBindingAttribute
		Inherits Attribute
		Public Property PropertyIndex As Integer
		Public Property StringSize As Integer
	End Class

	''' <summary>A record whose field values are kept by field name.</summary>
	Public Class SolomonDataObject
		Private ReadOnly values As New Dictionary(Of String, Object)

		Protected Function GetPropertyValue(name As String) As Object
			Dim value As Object = Nothing
			values.TryGetValue(name, value)
			Return value
		End Function

		Protected Sub SetPropertyValue(name As String, value As Object)
			values(name) = value
		End Sub
	End Class

	Public Module VBTools
		Public Const NOTFOUND As Integer = 1
		Public ReadOnly PNULL As Object = Nothing
		Public serr1, serr3 As Integer
		''' <summary>False: the stand-in never runs on an application server.</summary>
		Public IS_AppServer As Boolean
		''' <summary>The host toolbar's button states, one bit a button (the stand-in has no toolbar).</summary>
		Public ButtonStates As Integer = 255
		''' <summary>The last message for the host shell, which isn't here.</summary>
		Public LastSWimMessage As (hWnd As IntPtr, Msg As Integer)
		Public ReadOnly FieldErrors As New ErrorProvider

		Private Connection As NpgsqlConnection
		Private ReadOnly Buffers As New Dictionary(Of String, (Data As Object, Null As Object))
		Private ReadOnly Cursors As New Dictionary(Of Short, List(Of Row))
		Private ReadOnly Memory As New List(Of (Cursor As Short, Grid As DSLGrid, Buffer As Object, Rows As List(Of Row)))
		Private ReadOnly Bound As New List(Of (Ctl As Control, Buffer As String, Field As PropertyInfo))

		''' <summary>Opens the connection named by the setting XCRDCHK_DB.</summary>
		Public Sub ApplInit()
			Connection = New NpgsqlConnection(If(Environment.GetEnvironmentVariable("XCRDCHK_DB"), "Host=localhost;Username=postgres;Database=xcrdchk"))
			Connection.Open()
		End Sub

		Public Sub SetAddr(level As Short, name As String, buffer As Object, nullBuffer As Object)
			Buffers(name) = (buffer, nullBuffer)
		End Sub

		Public Sub SqlCursorEx(ByRef cursor As Short, flags As Integer, name As String, table As String, tables As String)
			cursor = CShort(Cursors.Count + 1)
			Cursors(cursor) = New List(Of Row)
		End Sub

		''' <summary>Runs the SQL, keeps its rows on the cursor and puts the first into the buffer.</summary>
		Public Function SqlFetch1(cursor As Short, sql As String, buffer As Object) As Integer
			Cursors(cursor) = Query(sql)
			If Cursors(cursor).Count = 0 Then Return NOTFOUND
			CopyRow(Cursors(cursor)(0), buffer)
			Return 0
		End Function

		''' <summary>Binds each control of the form being loaded whose FieldName names a registered buffer.</summary>
		Public Sub ScreenInit()
			Dim screen = Application.OpenForms(Application.OpenForms.Count - 1)
			Bind(screen)
			' A key field that refuses a blank value doesn't keep the screen from closing.
			AddHandler screen.FormClosing, Sub(sender, e) e.Cancel = False
			Display()
		End Sub

		Public Function DetailSetup(cursor As Short, grid As DSLGrid, keyField As Object, buffer As Object, buffer2 As Object, buffer3 As Object, buffer4 As Object) As Short
			Memory.Add((cursor, grid, buffer, New List(Of Row)))
			Return CShort(Memory.Count - 1)
		End Function

		Public Sub MLoad(handle As Short, cursor As Short)
			Memory(handle).Rows.Clear()
			Memory(handle).Rows.AddRange(Cursors(cursor))
		End Sub

		''' <summary>Shows the memory array in its grid: a row a record, a column a buffer field.</summary>
		Public Sub MDisplay(handle As Short)
			Dim m = Memory(handle)
			Dim bufferFields = Fields(m.Buffer)
			m.Grid.Columns.Clear()
			For Each f In bufferFields
				m.Grid.Columns.Add(f.Name, f.Name)
			Next
			For Each r In m.Rows
				m.Grid.Rows.Add(bufferFields.Select(Function(f) r(f.Name)).ToArray())
			Next
		End Sub

		Public Sub ApplSetfocus(ctl As Control)
			ctl.Select()
		End Sub

		Public Sub SetButton(buttons As Integer, allLevels As Boolean, enabled As Boolean)
			ButtonStates = If(enabled, ButtonStates Or buttons, ButtonStates And Not buttons)
		End Sub

		Public Sub SendMessage_to_SWim(hWnd As IntPtr, msg As Integer, wParam As Integer, lParam As Integer)
			LastSWimMessage = (hWnd, msg)
		End Sub

		''' <summary>Releases the screen's cursors, bindings and connection.</summary>
		Public Sub ScreenExit(level As String, message As String)
			Cursors.Clear()
			Memory.Clear()
			Bound.Clear()
			Buffers.Clear()
			Connection.Close()
			NpgsqlConnection.ClearPool(Connection)
		End Sub

		Private Function Query(sql As String, Optional value As String = Nothing) As List(Of Row)
			Dim rows As New List(Of Row)
			Using command As New NpgsqlCommand(sql, Connection)
				If value IsNot Nothing Then command.Parameters.AddWithValue("value", value)
				Using reader = command.ExecuteReader()
					While reader.Read()
						Dim r As New Row(StringComparer.OrdinalIgnoreCase)
						For i = 0 To reader.FieldCount - 1
							r(reader.GetName(i)) = reader.GetValue(i)
						Next
						rows.Add(r)
					End While
				End Using
			End Using
			Return rows
		End Function

		Private Function Fields(buffer As Object) As List(Of PropertyInfo)
			Return (From p In buffer.GetType().GetProperties()
					Let a = p.GetCustomAttribute(Of DataBindingAttribute)()
					Where a IsNot Nothing Order By a.PropertyIndex Select p).ToList()
		End Function

		Private Sub CopyRow(r As Row, buffer As Object)
			For Each f In Fields(buffer)
				If r.ContainsKey(f.Name) Then f.SetValue(buffer, CTypeDynamic(r(f.Name), f.PropertyType))
			Next
		End Sub

		Private Sub Bind(parent As Control)
			For Each c As Control In parent.Controls
				Bind(c)
				Dim fieldName = c.GetType().GetProperty("FieldName")?.GetValue(c)
				If fieldName Is Nothing Then Continue For
				Dim parts = CStr(fieldName).Split(""""c)(1).Split("."c)
				If Not Buffers.ContainsKey(parts(0)) Then Continue For
				Bound.Add((c, parts(0), Buffers(parts(0)).Data.GetType().GetProperty(parts(1))))
				Dim key = TryCast(c, DSLMaskedText)
				If key IsNot Nothing AndAlso key.Level.Contains(",k") AndAlso key.PV <> "" Then AddHandler key.Validating, AddressOf KeyCheck
			Next
		End Sub

		Private Sub Display()
			For Each b In Bound
				Dim value = b.Field.GetValue(Buffers(b.Buffer).Data)
				If TypeOf b.Ctl Is CheckBox Then
					DirectCast(b.Ctl, CheckBox).Checked = CInt(value) <> 0
				Else
					b.Ctl.Text = CStr(value)
				End If
			Next
		End Sub

		''' <summary>
		''' Leaving a key field: a blank value is refused when Blankerr is set; any other value is looked
		''' up through the field's PV, shown, and each grid with a DBNav is reloaded.
		''' </summary>
		Private Sub KeyCheck(sender As Object, e As CancelEventArgs)
			Dim key = DirectCast(sender, DSLMaskedText)
			FieldErrors.SetError(key, "")
			If key.Text.Trim() = "" Then
				e.Cancel = key.Blankerr
				If key.Blankerr Then FieldErrors.SetError(key, key.Heading & " is required")
				Return
			End If
			Dim b = Bound.Find(Function(x) x.Ctl Is key)
			Dim buffer = Buffers(b.Buffer)
			Dim rows = Query("SELECT * FROM " & key.PV.Split(""""c)(1) & "(@value)", key.Text)
			If rows.Count > 0 Then
				CopyRow(rows(0), buffer.Data)
			Else
				For Each f In Fields(buffer.Data)
					f.SetValue(buffer.Data, f.GetValue(buffer.Null))
				Next
				b.Field.SetValue(buffer.Data, key.Text)
			End If
			Display()
			For handle As Short = 0 To CShort(Memory.Count - 1)
				If Memory(handle).Grid.DBNav = "" Then Continue For
				Cursors(Memory(handle).Cursor) = Query("SELECT * FROM " & Memory(handle).Grid.DBNav.Split(""""c)(1) & "()")
				MLoad(handle, Memory(handle).Cursor)
				MDisplay(handle)
			Next
		End Sub

	End Module

End Namespace
