' Stand-in for the host's screen controls (Microsoft.Dynamics.SL.Controls), which can't be had here:
' the properties that Form1's designer sets. The stand-in kernel (VBTools) binds and fills them.
Namespace Microsoft.Dynamics.SL.Controls

	Public Class DSLUpdate
		Inherits PictureBox
		Public Property Levels As String
	End Class

	Public Class DSLMaskedText
		Inherits TextBox
		Public Property FieldName As String
		Public Property Heading As String
		Public Property Blankerr As Boolean
		Public Property Level As String = ""
		Public Property PV As String = ""
		Private maskValue As String

		''' <summary>A mask of U's types upper case.</summary>
		Public Property Mask As String
			Get
				Return maskValue
			End Get
			Set(value As String)
				maskValue = value
				CharacterCasing = If(value <> "" AndAlso value.Trim("U"c) = "", CharacterCasing.Upper, CharacterCasing.Normal)
			End Set
		End Property

		''' <summary>The maximum length.</summary>
		Public Shadows Property TextLength As Integer
			Get
				Return MaxLength
			End Get
			Set(value As Integer)
				MaxLength = value
			End Set
		End Property
	End Class

	Public Class DSLFloat
		Inherits TextBox
		Public Property FieldName As String
		Public Property Heading As String
	End Class

	Public Class DSLCheck
		Inherits CheckBox
		Public Property [Default] As String
		Public Property FieldName As String
		Public Property Heading As String
	End Class

	Public Class DSLDate
		Inherits TextBox
		Public Property FieldName As String
	End Class

	Public Class DSLGrid
		Inherits DataGridView
		Public Property OcxState As AxHost.State
		''' <summary>The stored procedure that reloads the grid.</summary>
		Public Property DBNav As String = ""

		Public Sub New()
			AllowUserToAddRows = False
		End Sub

		Public Sub SetSLDBNav(ctl As Control, nav As String)
			DBNav = nav
		End Sub
	End Class

End Namespace
