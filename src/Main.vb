''' <summary>
''' Runs Form1 as the main form until that form closes.
''' </summary>
Module Program

	Sub Main()
		Application.Run(New Form1())
	End Sub

End Module
