Imports Solomon.Kernel

Public Class CustomerTests

	<Fact>
	Public Sub EveryFieldComesBackUnderItsOwnNameAndTheTwoRecordsStaySeparate()
		Dim fields = GetType(sdocustomer.customer).GetProperties().Where(Function(p) p.GetCustomAttribute(Of DataBindingAttribute)() IsNot Nothing).ToList()
		Assert.Equal(110, fields.Count)
		For Each f In fields
			' Each field gets its PropertyIndex plus one in its own type, for example index 6
			' stores "7", so two fields sharing one stored name would clash.
			f.SetValue(bCustomer, CTypeDynamic(f.GetCustomAttribute(Of DataBindingAttribute)().PropertyIndex + 1, f.PropertyType))
		Next
		For Each f In fields
			Assert.Equal(CTypeDynamic(f.GetCustomAttribute(Of DataBindingAttribute)().PropertyIndex + 1, f.PropertyType), f.GetValue(bCustomer))
			' The null record is never written, so every field reads its type's default.
			Assert.Equal(CTypeDynamic(Nothing, f.PropertyType), f.GetValue(nCustomer))
		Next
	End Sub

End Class
