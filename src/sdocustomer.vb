' Defines a customer record type and three module-level variables that the rest of the program
' shares. The customer class declares no fields. Each of its properties sends the same string key,
' equal to the property name, to the inherited GetPropertyValue and SetPropertyValue, so values
' live wherever the base class keeps them. A DataBinding attribute on each property gives it a
' PropertyIndex, and each string property also gets a StringSize. The indices run from 0 to 109,
' ordered alphabetically by name without regard to case. No call order is required: any property
' can be read or set on bCustomer or nCustomer at any time.
Imports Solomon.Kernel

''' <summary>
''' Members of a Module are shared and need no qualifier, so bCustomer, nCustomer and CSR_Customer
''' can be named directly from anywhere in the project. The program holds one copy of each, so a
''' change made by one caller is seen by every other caller.
''' </summary>
Module sdocustomer

    ''' <summary>
    ''' Created with New when the module's members are first initialized, so it is not Nothing
    ''' unless some code assigns Nothing to it. Setting a property changes this shared object in
    ''' place. Assigning a new object to the variable replaces it for all users at once.
    ''' </summary>
    Public bCustomer As New customer
    ''' <summary>
    ''' A second, independent instance of the same type. Setting a property here leaves bCustomer
    ''' untouched, so code that needs the two to match must copy the values across itself.
    ''' </summary>
    Public nCustomer As New customer
    ''' <summary>
    ''' Has no initializer, so it holds 0 until assigned. Being a Short, it accepts only values from
    ''' -32768 to 32767.
    ''' </summary>
    Public CSR_Customer As Short

    ''' <summary>
    ''' Adding a column means adding one more property in the same shape, with its own PropertyIndex
    ''' and, for strings, a StringSize. The indices have no gaps and follow case-insensitive
    ''' alphabetical order. A new property slotted into that order would shift the index of every
    ''' property after it, so indices must be reassigned in sequence, not just appended.
    ''' </summary>
    Public Class customer
        Inherits SolomonDataObject

        ''' <summary>
        ''' Account and sub-account pairs share one sizing rule: the account has StringSize 10 and
        ''' its matching Sub has 24. The same holds for ArAcct/ArSub, PrePayAcct/PrePaySub and
        ''' SlsAcct/SlsSub further down.
        ''' </summary>
        <DataBinding(PropertyIndex:=0, StringSize:=10)> _
        Public Property AccrRevAcct() As String
            Get
                ' The key used here and the key in the setter must stay identical. If they drifted
                ' apart, a value set through this property would be stored under one key and read
                ' back from another, and the getter would not return what was just set.
                Return GetPropertyValue("AccrRevAcct")
            End Get
            Set(ByVal value As String)
                ' Passes the value on exactly as given. This class does no trimming and no length
                ' check against the StringSize of 10, so any such limit is enforced outside this
                ' class.
                SetPropertyValue("AccrRevAcct", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=1, StringSize:=24)> _
        Public Property AccrRevSub() As String
            Get
                Return GetPropertyValue("AccrRevSub")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("AccrRevSub", value)
            End Set
        End Property


        ''' <summary>
        ''' StringSize 30 is three times the 10 used by the general account fields such as ArAcct
        ''' and AccrRevAcct, so an AcctNbr value will not always fit into one of those.
        ''' </summary>
        <DataBinding(PropertyIndex:=2, StringSize:=30)> _
        Public Property AcctNbr() As String
            Get
                Return GetPropertyValue("AcctNbr")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("AcctNbr", value)
            End Set
        End Property


        ''' <summary>
        ''' The main address fields and the Bill fields have matching sizes: Addr1, Addr2, BillAddr1
        ''' and BillAddr2 are all 60, City and BillCity 30, State and BillState 3, Zip and BillZip
        ''' 10. A value copied from one set to the other therefore keeps the same length limit.
        ''' </summary>
        <DataBinding(PropertyIndex:=3, StringSize:=60)> _
        Public Property Addr1() As String
            Get
                Return GetPropertyValue("Addr1")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("Addr1", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=4, StringSize:=60)> _
        Public Property Addr2() As String
            Get
                Return GetPropertyValue("Addr2")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("Addr2", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=5, StringSize:=10)> _
        Public Property AgentID() As String
            Get
                Return GetPropertyValue("AgentID")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("AgentID", value)
            End Set
        End Property


        ''' <summary>
        ''' Int16 properties take values from -32768 to 32767, so a wider integer must be narrowed
        ''' before it reaches the setter; for example, 40000 cannot be stored. Every numeric
        ''' property in this class, whether Int16, Int32 or Double, carries only a PropertyIndex and
        ''' no StringSize.
        ''' </summary>
        <DataBinding(PropertyIndex:=6)> _
        Public Property ApplFinChrg() As Int16
            Get
                Return GetPropertyValue("ApplFinChrg")
            End Get
            Set(ByVal value As Int16)
                ' The parameter is typed Int16, so SetPropertyValue always receives a value
                ' already narrowed to the declared type, whatever the caller started with.
                SetPropertyValue("ApplFinChrg", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=7, StringSize:=10)> _
        Public Property ArAcct() As String
            Get
                Return GetPropertyValue("ArAcct")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("ArAcct", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=8, StringSize:=24)> _
        Public Property ArSub() As String
            Get
                Return GetPropertyValue("ArSub")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("ArSub", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=9, StringSize:=30)> _
        Public Property Attn() As String
            Get
                Return GetPropertyValue("Attn")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("Attn", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=10)> _
        Public Property AutoApply() As Int16
            Get
                Return GetPropertyValue("AutoApply")
            End Get
            Set(ByVal value As Int16)
                SetPropertyValue("AutoApply", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=11, StringSize:=10)> _
        Public Property BankID() As String
            Get
                Return GetPropertyValue("BankID")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("BankID", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=12, StringSize:=60)> _
        Public Property BillAddr1() As String
            Get
                Return GetPropertyValue("BillAddr1")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("BillAddr1", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=13, StringSize:=60)> _
        Public Property BillAddr2() As String
            Get
                Return GetPropertyValue("BillAddr2")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("BillAddr2", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=14, StringSize:=30)> _
        Public Property BillAttn() As String
            Get
                Return GetPropertyValue("BillAttn")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("BillAttn", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=15, StringSize:=30)> _
        Public Property BillCity() As String
            Get
                Return GetPropertyValue("BillCity")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("BillCity", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=16, StringSize:=3)> _
        Public Property BillCountry() As String
            Get
                Return GetPropertyValue("BillCountry")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("BillCountry", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=17, StringSize:=30)> _
        Public Property BillFax() As String
            Get
                Return GetPropertyValue("BillFax")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("BillFax", value)
            End Set
        End Property


        ''' <summary>
        ''' BillName is 60 characters like Name at index 51, and BillAttn and BillSalut are 30 like
        ''' Attn and Salut. The billing block thus mirrors the main contact block field for field,
        ''' with no size lost when one is copied to the other.
        ''' </summary>
        <DataBinding(PropertyIndex:=18, StringSize:=60)> _
        Public Property BillName() As String
            Get
                Return GetPropertyValue("BillName")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("BillName", value)
            End Set
        End Property


        ''' <summary>
        ''' BillPhone and BillFax share the 30-character size of Phone and Fax. Because they are
        ''' strings, they keep whatever punctuation or spacing the caller supplies.
        ''' </summary>
        <DataBinding(PropertyIndex:=19, StringSize:=30)> _
        Public Property BillPhone() As String
            Get
                Return GetPropertyValue("BillPhone")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("BillPhone", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=20, StringSize:=30)> _
        Public Property BillSalut() As String
            Get
                Return GetPropertyValue("BillSalut")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("BillSalut", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=21, StringSize:=3)> _
        Public Property BillState() As String
            Get
                Return GetPropertyValue("BillState")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("BillState", value)
            End Set
        End Property


        ''' <summary>
        ''' Sits between BillState and BillZip only because of alphabetical order. It is an Int16,
        ''' not one of the billing address strings around it.
        ''' </summary>
        <DataBinding(PropertyIndex:=22)> _
        Public Property BillThruProject() As Int16
            Get
                Return GetPropertyValue("BillThruProject")
            End Get
            Set(ByVal value As Int16)
                SetPropertyValue("BillThruProject", value)
            End Set
        End Property


        ''' <summary>
        ''' Held as a 10-character string, not a number, so leading zeros and separators in the
        ''' value are preserved.
        ''' </summary>
        <DataBinding(PropertyIndex:=23, StringSize:=10)> _
        Public Property BillZip() As String
            Get
                Return GetPropertyValue("BillZip")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("BillZip", value)
            End Set
        End Property


        ''' <summary>
        ''' CardExpDate, Crtd_DateTime, LUpd_DateTime and SetupDate are typed Int32, not Date.
        ''' Callers handle them as integers, and this class does no conversion to or from a calendar
        ''' date.
        ''' </summary>
        <DataBinding(PropertyIndex:=24)> _
        Public Property CardExpDate() As Int32
            Get
                Return GetPropertyValue("CardExpDate")
            End Get
            Set(ByVal value As Int32)
                SetPropertyValue("CardExpDate", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=25, StringSize:=60)> _
        Public Property CardHldrName() As String
            Get
                Return GetPropertyValue("CardHldrName")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("CardHldrName", value)
            End Set
        End Property


        ''' <summary>
        ''' StringSize is 20 here and 60 for CardHldrName. Because the number is a string, leading
        ''' zeros that a numeric type would drop are kept.
        ''' </summary>
        <DataBinding(PropertyIndex:=26, StringSize:=20)> _
        Public Property CardNbr() As String
            Get
                Return GetPropertyValue("CardNbr")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("CardNbr", value)
            End Set
        End Property


        ''' <summary>
        ''' This is one of the one-character codes, along with DocPublishingFlag, PmtMethod,
        ''' ShipPctAct, Status, StmtType and TaxDflt. The setter accepts any string, so no set of
        ''' allowed letters is checked in this class.
        ''' </summary>
        <DataBinding(PropertyIndex:=27, StringSize:=1)> _
        Public Property CardType() As String
            Get
                Return GetPropertyValue("CardType")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("CardType", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=28, StringSize:=30)> _
        Public Property City() As String
            Get
                Return GetPropertyValue("City")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("City", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=29, StringSize:=6)> _
        Public Property ClassId() As String
            Get
                Return GetPropertyValue("ClassId")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("ClassId", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=30)> _
        Public Property ConsolInv() As Int16
            Get
                Return GetPropertyValue("ConsolInv")
            End Get
            Set(ByVal value As Int16)
                SetPropertyValue("ConsolInv", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=31, StringSize:=3)> _
        Public Property Country() As String
            Get
                Return GetPropertyValue("Country")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("Country", value)
            End Set
        End Property


        ''' <summary>
        ''' CrLmt, TradeDisc, ShipPctMax and the Double S4Future and User fields are binary floating
        ''' point, so a value such as 0.1 is not stored exactly. Round these values or compare them
        ''' within a tolerance instead of testing them for exact equality.
        ''' </summary>
        <DataBinding(PropertyIndex:=32)> _
        Public Property CrLmt() As Double
            Get
                Return GetPropertyValue("CrLmt")
            End Get
            Set(ByVal value As Double)
                SetPropertyValue("CrLmt", value)
            End Set
        End Property


        ''' <summary>
        ''' Crtd_DateTime, Crtd_Prog and Crtd_User have the same shape as LUpd_DateTime, LUpd_Prog
        ''' and LUpd_User at indices 48 to 50. Each trio is an Int32, an 8-character string and a
        ''' 10-character string, in that order.
        ''' </summary>
        <DataBinding(PropertyIndex:=33)> _
        Public Property Crtd_DateTime() As Int32
            Get
                Return GetPropertyValue("Crtd_DateTime")
            End Get
            Set(ByVal value As Int32)
                SetPropertyValue("Crtd_DateTime", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=34, StringSize:=8)> _
        Public Property Crtd_Prog() As String
            Get
                Return GetPropertyValue("Crtd_Prog")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("Crtd_Prog", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=35, StringSize:=10)> _
        Public Property Crtd_User() As String
            Get
                Return GetPropertyValue("Crtd_User")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("Crtd_User", value)
            End Set
        End Property


        ''' <summary>
        ''' CuryId and LanguageID both have StringSize 4. CuryRateType and CuryPrcLvlRtTp both have
        ''' 6, so a value that fits one rate-type field also fits the other.
        ''' </summary>
        <DataBinding(PropertyIndex:=36, StringSize:=4)> _
        Public Property CuryId() As String
            Get
                Return GetPropertyValue("CuryId")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("CuryId", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=37, StringSize:=6)> _
        Public Property CuryPrcLvlRtTp() As String
            Get
                Return GetPropertyValue("CuryPrcLvlRtTp")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("CuryPrcLvlRtTp", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=38, StringSize:=6)> _
        Public Property CuryRateType() As String
            Get
                Return GetPropertyValue("CuryRateType")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("CuryRateType", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=39)> _
        Public Property CustFillPriority() As Int16
            Get
                Return GetPropertyValue("CustFillPriority")
            End Get
            Set(ByVal value As Int16)
                SetPropertyValue("CustFillPriority", value)
            End Set
        End Property


        ''' <summary>
        ''' CustId is a 15-character string at index 40. TaxExemptNbr, TaxLocId and TaxRegNbr share
        ''' that same size.
        ''' </summary>
        <DataBinding(PropertyIndex:=40, StringSize:=15)> _
        Public Property CustId() As String
            Get
                Return GetPropertyValue("CustId")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("CustId", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=41, StringSize:=10)> _
        Public Property DfltShipToId() As String
            Get
                Return GetPropertyValue("DfltShipToId")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("DfltShipToId", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=42, StringSize:=1)> _
        Public Property DocPublishingFlag() As String
            Get
                Return GetPropertyValue("DocPublishingFlag")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("DocPublishingFlag", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=43)> _
        Public Property DunMsg() As Int16
            Get
                Return GetPropertyValue("DunMsg")
            End Get
            Set(ByVal value As Int16)
                SetPropertyValue("DunMsg", value)
            End Set
        End Property


        ''' <summary>
        ''' At 80 characters this is the widest StringSize in the class. The next widest are the
        ''' 60-character fields: Name, BillName, CardHldrName and the four address lines.
        ''' </summary>
        <DataBinding(PropertyIndex:=44, StringSize:=80)> _
        Public Property EMailAddr() As String
            Get
                Return GetPropertyValue("EMailAddr")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("EMailAddr", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=45, StringSize:=30)> _
        Public Property Fax() As String
            Get
                Return GetPropertyValue("Fax")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("Fax", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=46)> _
        Public Property InvtSubst() As Int16
            Get
                Return GetPropertyValue("InvtSubst")
            End Get
            Set(ByVal value As Int16)
                SetPropertyValue("InvtSubst", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=47, StringSize:=4)> _
        Public Property LanguageID() As String
            Get
                Return GetPropertyValue("LanguageID")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("LanguageID", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=48)> _
        Public Property LUpd_DateTime() As Int32
            Get
                Return GetPropertyValue("LUpd_DateTime")
            End Get
            Set(ByVal value As Int32)
                SetPropertyValue("LUpd_DateTime", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=49, StringSize:=8)> _
        Public Property LUpd_Prog() As String
            Get
                Return GetPropertyValue("LUpd_Prog")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("LUpd_Prog", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=50, StringSize:=10)> _
        Public Property LUpd_User() As String
            Get
                Return GetPropertyValue("LUpd_User")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("LUpd_User", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=51, StringSize:=60)> _
        Public Property Name() As String
            Get
                Return GetPropertyValue("Name")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("Name", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=52)> _
        Public Property NoteId() As Int32
            Get
                Return GetPropertyValue("NoteId")
            End Get
            Set(ByVal value As Int32)
                SetPropertyValue("NoteId", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=53)> _
        Public Property OneDraft() As Int16
            Get
                Return GetPropertyValue("OneDraft")
            End Get
            Set(ByVal value As Int16)
                SetPropertyValue("OneDraft", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=54, StringSize:=6)> _
        Public Property PerNbr() As String
            Get
                Return GetPropertyValue("PerNbr")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("PerNbr", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=55, StringSize:=30)> _
        Public Property Phone() As String
            Get
                Return GetPropertyValue("Phone")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("Phone", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=56, StringSize:=1)> _
        Public Property PmtMethod() As String
            Get
                Return GetPropertyValue("PmtMethod")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("PmtMethod", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=57, StringSize:=10)> _
        Public Property PrcLvlId() As String
            Get
                Return GetPropertyValue("PrcLvlId")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("PrcLvlId", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=58, StringSize:=10)> _
        Public Property PrePayAcct() As String
            Get
                Return GetPropertyValue("PrePayAcct")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("PrePayAcct", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=59, StringSize:=24)> _
        Public Property PrePaySub() As String
            Get
                Return GetPropertyValue("PrePaySub")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("PrePaySub", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=60, StringSize:=6)> _
        Public Property PriceClassID() As String
            Get
                Return GetPropertyValue("PriceClassID")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("PriceClassID", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=61)> _
        Public Property PrtMCStmt() As Int16
            Get
                Return GetPropertyValue("PrtMCStmt")
            End Get
            Set(ByVal value As Int16)
                SetPropertyValue("PrtMCStmt", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=62)> _
        Public Property PrtStmt() As Int16
            Get
                Return GetPropertyValue("PrtStmt")
            End Get
            Set(ByVal value As Int16)
                SetPropertyValue("PrtStmt", value)
            End Set
        End Property


        ''' <summary>
        ''' The twelve S4Future properties fill indices 63 to 74 in type blocks: 01-02 are
        ''' 30-character strings, 03-06 Double, 07-10 Int32, and 11-12 10-character strings. Like
        ''' every other property, each one is a plain pass-through to the base class.
        ''' </summary>
        <DataBinding(PropertyIndex:=63, StringSize:=30)> _
        Public Property S4Future01() As String
            Get
                Return GetPropertyValue("S4Future01")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("S4Future01", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=64, StringSize:=30)> _
        Public Property S4Future02() As String
            Get
                Return GetPropertyValue("S4Future02")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("S4Future02", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=65)> _
        Public Property S4Future03() As Double
            Get
                Return GetPropertyValue("S4Future03")
            End Get
            Set(ByVal value As Double)
                SetPropertyValue("S4Future03", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=66)> _
        Public Property S4Future04() As Double
            Get
                Return GetPropertyValue("S4Future04")
            End Get
            Set(ByVal value As Double)
                SetPropertyValue("S4Future04", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=67)> _
        Public Property S4Future05() As Double
            Get
                Return GetPropertyValue("S4Future05")
            End Get
            Set(ByVal value As Double)
                SetPropertyValue("S4Future05", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=68)> _
        Public Property S4Future06() As Double
            Get
                Return GetPropertyValue("S4Future06")
            End Get
            Set(ByVal value As Double)
                SetPropertyValue("S4Future06", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=69)> _
        Public Property S4Future07() As Int32
            Get
                Return GetPropertyValue("S4Future07")
            End Get
            Set(ByVal value As Int32)
                SetPropertyValue("S4Future07", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=70)> _
        Public Property S4Future08() As Int32
            Get
                Return GetPropertyValue("S4Future08")
            End Get
            Set(ByVal value As Int32)
                SetPropertyValue("S4Future08", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=71)> _
        Public Property S4Future09() As Int32
            Get
                Return GetPropertyValue("S4Future09")
            End Get
            Set(ByVal value As Int32)
                SetPropertyValue("S4Future09", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=72)> _
        Public Property S4Future10() As Int32
            Get
                Return GetPropertyValue("S4Future10")
            End Get
            Set(ByVal value As Int32)
                SetPropertyValue("S4Future10", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=73, StringSize:=10)> _
        Public Property S4Future11() As String
            Get
                Return GetPropertyValue("S4Future11")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("S4Future11", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=74, StringSize:=10)> _
        Public Property S4Future12() As String
            Get
                Return GetPropertyValue("S4Future12")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("S4Future12", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=75, StringSize:=30)> _
        Public Property Salut() As String
            Get
                Return GetPropertyValue("Salut")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("Salut", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=76)> _
        Public Property SetupDate() As Int32
            Get
                Return GetPropertyValue("SetupDate")
            End Get
            Set(ByVal value As Int32)
                SetPropertyValue("SetupDate", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=77)> _
        Public Property ShipCmplt() As Int16
            Get
                Return GetPropertyValue("ShipCmplt")
            End Get
            Set(ByVal value As Int16)
                SetPropertyValue("ShipCmplt", value)
            End Set
        End Property


        ''' <summary>
        ''' ShipPctAct is a one-character string, and ShipPctMax, next in index order, is a Double.
        ''' They are stored as two separate values, and nothing in this class ties one to the other.
        ''' </summary>
        <DataBinding(PropertyIndex:=78, StringSize:=1)> _
        Public Property ShipPctAct() As String
            Get
                Return GetPropertyValue("ShipPctAct")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("ShipPctAct", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=79)> _
        Public Property ShipPctMax() As Double
            Get
                Return GetPropertyValue("ShipPctMax")
            End Get
            Set(ByVal value As Double)
                SetPropertyValue("ShipPctMax", value)
            End Set
        End Property


        ''' <summary>
        ''' SICCode1 and SICCode2 are 4-character strings at indices 80 and 81. The upper-case SIC
        ''' lands after ShipPctMax and before SingleInvoice only because names are ordered without
        ''' regard to case: 'sh' &lt; 'si' and 'sic' &lt; 'sin'.
        ''' </summary>
        <DataBinding(PropertyIndex:=80, StringSize:=4)> _
        Public Property SICCode1() As String
            Get
                Return GetPropertyValue("SICCode1")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("SICCode1", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=81, StringSize:=4)> _
        Public Property SICCode2() As String
            Get
                Return GetPropertyValue("SICCode2")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("SICCode2", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=82)> _
        Public Property SingleInvoice() As Int16
            Get
                Return GetPropertyValue("SingleInvoice")
            End Get
            Set(ByVal value As Int16)
                SetPropertyValue("SingleInvoice", value)
            End Set
        End Property


        ''' <summary>
        ''' SlsAcct at 83 and SlsSub at 85 are separated by SlsperId at 84, because 'slsp' sorts
        ''' between 'slsa' and 'slss' when case is ignored. The pair still follows the 10/24 account
        ''' and sub sizing.
        ''' </summary>
        <DataBinding(PropertyIndex:=83, StringSize:=10)> _
        Public Property SlsAcct() As String
            Get
                Return GetPropertyValue("SlsAcct")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("SlsAcct", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=84, StringSize:=10)> _
        Public Property SlsperId() As String
            Get
                Return GetPropertyValue("SlsperId")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("SlsperId", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=85, StringSize:=24)> _
        Public Property SlsSub() As String
            Get
                Return GetPropertyValue("SlsSub")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("SlsSub", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=86, StringSize:=3)> _
        Public Property State() As String
            Get
                Return GetPropertyValue("State")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("State", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=87, StringSize:=1)> _
        Public Property Status() As String
            Get
                Return GetPropertyValue("Status")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("Status", value)
            End Set
        End Property


        ''' <summary>
        ''' StmtCycleId and Terms are the only two properties with StringSize 2.
        ''' </summary>
        <DataBinding(PropertyIndex:=88, StringSize:=2)> _
        Public Property StmtCycleId() As String
            Get
                Return GetPropertyValue("StmtCycleId")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("StmtCycleId", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=89, StringSize:=1)> _
        Public Property StmtType() As String
            Get
                Return GetPropertyValue("StmtType")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("StmtType", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=90, StringSize:=1)> _
        Public Property TaxDflt() As String
            Get
                Return GetPropertyValue("TaxDflt")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("TaxDflt", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=91, StringSize:=15)> _
        Public Property TaxExemptNbr() As String
            Get
                Return GetPropertyValue("TaxExemptNbr")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("TaxExemptNbr", value)
            End Set
        End Property


        ''' <summary>
        ''' TaxID00 through TaxID03 are four 10-character slots at indices 92 to 95. Their numbering
        ''' starts at 00, so each suffix is one less than the slot's position in the group.
        ''' </summary>
        <DataBinding(PropertyIndex:=92, StringSize:=10)> _
        Public Property TaxID00() As String
            Get
                Return GetPropertyValue("TaxID00")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("TaxID00", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=93, StringSize:=10)> _
        Public Property TaxID01() As String
            Get
                Return GetPropertyValue("TaxID01")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("TaxID01", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=94, StringSize:=10)> _
        Public Property TaxID02() As String
            Get
                Return GetPropertyValue("TaxID02")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("TaxID02", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=95, StringSize:=10)> _
        Public Property TaxID03() As String
            Get
                Return GetPropertyValue("TaxID03")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("TaxID03", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=96, StringSize:=15)> _
        Public Property TaxLocId() As String
            Get
                Return GetPropertyValue("TaxLocId")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("TaxLocId", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=97, StringSize:=15)> _
        Public Property TaxRegNbr() As String
            Get
                Return GetPropertyValue("TaxRegNbr")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("TaxRegNbr", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=98, StringSize:=2)> _
        Public Property Terms() As String
            Get
                Return GetPropertyValue("Terms")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("Terms", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=99, StringSize:=10)> _
        Public Property Territory() As String
            Get
                Return GetPropertyValue("Territory")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("Territory", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=100)> _
        Public Property TradeDisc() As Double
            Get
                Return GetPropertyValue("TradeDisc")
            End Get
            Set(ByVal value As Double)
                SetPropertyValue("TradeDisc", value)
            End Set
        End Property


        ''' <summary>
        ''' The eight User properties, at indices 101 to 108, are laid out differently from
        ''' S4Future: 1-2 are 30-character strings, 3-4 Double, 5-6 10-character strings, and 7-8
        ''' Int32. Copying between the two groups by position would therefore pair mismatched types
        ''' from the fifth slot onward.
        ''' </summary>
        <DataBinding(PropertyIndex:=101, StringSize:=30)> _
        Public Property User1() As String
            Get
                Return GetPropertyValue("User1")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("User1", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=102, StringSize:=30)> _
        Public Property User2() As String
            Get
                Return GetPropertyValue("User2")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("User2", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=103)> _
        Public Property User3() As Double
            Get
                Return GetPropertyValue("User3")
            End Get
            Set(ByVal value As Double)
                SetPropertyValue("User3", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=104)> _
        Public Property User4() As Double
            Get
                Return GetPropertyValue("User4")
            End Get
            Set(ByVal value As Double)
                SetPropertyValue("User4", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=105, StringSize:=10)> _
        Public Property User5() As String
            Get
                Return GetPropertyValue("User5")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("User5", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=106, StringSize:=10)> _
        Public Property User6() As String
            Get
                Return GetPropertyValue("User6")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("User6", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=107)> _
        Public Property User7() As Int32
            Get
                Return GetPropertyValue("User7")
            End Get
            Set(ByVal value As Int32)
                SetPropertyValue("User7", value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=108)> _
        Public Property User8() As Int32
            Get
                Return GetPropertyValue("User8")
            End Get
            Set(ByVal value As Int32)
                SetPropertyValue("User8", value)
            End Set
        End Property


        ''' <summary>
        ''' Holds the last index, 109. A new property that sorts after Zip would take 110 without
        ''' shifting any existing index.
        ''' </summary>
        <DataBinding(PropertyIndex:=109, StringSize:=10)> _
        Public Property Zip() As String
            Get
                Return GetPropertyValue("Zip")
            End Get
            Set(ByVal value As String)
                SetPropertyValue("Zip", value)
            End Set
        End Property

    End Class

End Module
