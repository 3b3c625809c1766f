Namespace My

	''' <summary>
	''' The screen's template dialog: Localize lists the names of Application_Levels, whose levels are
	''' comma-separated, each "name;type".
	''' </summary>
	Friend Class DynamicsSLTemplateForm
		Inherits Form

		Public Application_Levels As String
		Friend lstLevels As New ListBox With {.Dock = DockStyle.Fill}

		Public Sub New()
			Controls.Add(lstLevels)
		End Sub

		Public Sub Localize()
			lstLevels.Items.Clear()
			For Each level As String In Application_Levels.Split(","c)
				lstLevels.Items.Add(level.Split(";"c)(0).Trim())
			Next
		End Sub

	End Class

End Namespace
