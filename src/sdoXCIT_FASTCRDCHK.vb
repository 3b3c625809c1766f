Imports Solomon.Kernel

''' <summary>
''' The XCIT_FASTCRDCHK record that Form1 shows: bXCIT_FASTCRDCHK holds the current row, nXCIT_FASTCRDCHK
''' the blank (null) record and CSR_XCIT_FASTCRDCHK the cursor, laid out like sdocustomer.
''' </summary>
Module sdoXCIT_FASTCRDCHK

    ''' <summary>
    ''' Each New gets its own value dictionary, so writes here never reach nXCIT_FASTCRDCHK, and a
    ''' field never set reads as its type's default.
    ''' </summary>
    Public bXCIT_FASTCRDCHK As New XCIT_FASTCRDCHK
    ''' <summary>
    ''' Keep this unwritten: when a key lookup finds no row, the kernel copies each field of its
    ''' null buffer over the data record, and unset fields read 0 or Nothing.
    ''' </summary>
    Public nXCIT_FASTCRDCHK As New XCIT_FASTCRDCHK
    ''' <summary>
    ''' A Short to match the handle SqlCursorEx fills by reference; it reads 0 until then, and the
    ''' first cursor opened gets 1.
    ''' </summary>
    Public CSR_XCIT_FASTCRDCHK As Short

    ''' <summary>
    ''' The kernel orders these properties by PropertyIndex for grid columns and copies query rows
    ''' into them by property name, matched to column names without regard to case.
    ''' </summary>
    Public Class XCIT_FASTCRDCHK
        Inherits SolomonDataObject

        <DataBinding(PropertyIndex:=0)> _
        Public Property Balances() As Double
            Get
                ' An unset field gives Nothing, which converts to 0 here; the name string must
                ' equal the setter's exactly because the value dictionary is case-sensitive.
                Return GetPropertyValue("Balances")
            End Get
            Set(ByVal value As Double)
                SetPropertyValue("Balances", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=1)> _
        Public Property CreditHold() As Int32
            Get
                ' Stored as an integer; when bound to a check box, the kernel shows any nonzero
                ' value as checked.
                Return GetPropertyValue("CreditHold")
            End Get
            Set(ByVal value As Int32)
                SetPropertyValue("CreditHold", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=2)> _
        Public Property creditlimit() As Double
            Get
                Return GetPropertyValue("creditlimit")
            End Get
            Set(ByVal value As Double)
                SetPropertyValue("creditlimit", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=3)> _
        Public Property Crtd_Datetime() As Int32
            Get
                Return GetPropertyValue("Crtd_Datetime")
            End Get
            Set(ByVal value As Int32)
                SetPropertyValue("Crtd_Datetime", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=4, StringSize:=8)> _
        Public Property Crtd_Prog() As String
            Get
                Return GetPropertyValue("Crtd_Prog")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("Crtd_Prog", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=5, StringSize:=10)> _
        Public Property Crtd_User() As String
            Get
                Return GetPropertyValue("Crtd_User")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("Crtd_User", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=6, StringSize:=15)> _
        Public Property Custid() As String
            Get
                Return GetPropertyValue("Custid")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("Custid", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=7, StringSize:=60)> _
        Public Property Custname() As String
            Get
                Return GetPropertyValue("Custname")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("Custname", value)
            End Set
        End Property

    End Class

End Module
