Option Strict Off
Option Explicit On

Imports Solomon.Kernel
Imports Solomon.Kernel.VBTools

''' <summary>
''' Module members are shared, so every part of the assembly that touches these buffers or this
''' cursor sees the same instances for the life of the process.
''' </summary>
Public Module sdososhipheader
    ''' <summary>
    ''' Handle that SqlCursorEx receives in Init_SOShipHeader. It is a module field, so it starts at
    ''' zero. Any code that uses it must run after a call to Init with x_Cursor True.
    ''' </summary>
    Public CSR_SOShipHeader As Int16
    ''' <summary>
    ''' Registers the header buffers for the given level and, when x_Cursor is True, allocates the
    ''' table cursor. Neither ByRef parameter is assigned here, so a caller's variables come back
    ''' unchanged.
    ''' </summary>
    Public Sub Init_SOShipHeader(ByRef x_Level As Int16, ByRef x_Cursor As Boolean)
        ' This call is unconditional, so the buffers are registered at x_Level whatever x_Cursor
        ' says. The quoted name is a separate literal from the variable. Renaming bSOShipHeader
        ' does not change the string, and changing the string does not rename the variable.
        SetAddr(x_Level, "bSOShipHeader", bSOShipHeader, nSOShipHeader)
        ' With x_Cursor False, CSR_SOShipHeader is left as it was, which is zero unless an earlier
        ' call set it. The quoted cursor name and table names are literals and do not follow any
        ' rename of the variable or class.
        If x_Cursor Then SqlCursorEx(CSR_SOShipHeader, x_Level, "CSR_SOShipHeader", "SOShipHeader", "SOShipHeader")
    End Sub


    ''' <summary>
    ''' Working header record. It is created once when the module is first used, and is never
    ''' replaced in this file, so references to it stay valid.
    ''' </summary>
    Public bSOShipHeader As New soshipheader

    ''' <summary>
    ''' Second instance of the same class, passed to SetAddr together with bSOShipHeader. This
    ''' module never assigns its fields after construction.
    ''' </summary>
    Public nSOShipHeader As New soshipheader

    ''' <summary>
    ''' Typed view of one shipment header row. Every property keeps its value through
    ''' GetPropertyValue and SetPropertyValue, keyed by a string equal to the property's own name.
    ''' When a property is renamed, both of its keys must change with it. A mismatched key no longer
    ''' matches the name, and the compiler cannot catch it.
    ''' </summary>
    Public Class soshipheader
        Inherits SolomonDataObject
        ''' <summary>
        ''' A parameterless constructor is required for the As New declarations of the two module
        ''' fields.
        ''' </summary>
        Public Sub New()
            ' The base constructor runs before this class does anything. The class declares no
            ' fields of its own, so every value a getter returns comes from the inherited
            ' GetPropertyValue and SetPropertyValue pair, not from storage in this file.
            MyBase.New()
        End Sub

#Region "Properties"


        ''' <summary>
        ''' PropertyIndex runs from 0 to 218 with no gap or repeat, one value per property. The
        ''' properties are in case-insensitive name order, so User10 sits between User1 and User2.
        ''' Adding a field anywhere but the end means renumbering every property after it.
        ''' </summary>
        <DataBinding(PropertyIndex:=0)> _
        Public Property AccrDocDate() As Integer
            Get
                ' Option Strict Off at the top of the file is what lets each getter return
                ' GetPropertyValue's result as Integer, Int16, Double or String without a cast.
                ' GetPropertyValue serves every type from one call, so turning Strict on means
                ' adding a conversion to all 219 getters.
                Return Me.GetPropertyValue("AccrDocDate")
            End Get
            Set(ByVal value As Integer)
                ' The setter writes under the same key literal the getter reads, "AccrDocDate". A
                ' read after this write finds the value only because the two strings are
                ' identical, and a typo in one of them still compiles.
                Me.SetPropertyValue("AccrDocDate", value)
            End Set
        End Property
        ''' <summary>
        ''' AccrPerPost, PerClosed and PerPost are all 6 characters wide, so a period copied between
        ''' them fits exactly.
        ''' </summary>
        <DataBinding(PropertyIndex:=1, StringSize:=6)> _
        Public Property AccrPerPost() As String
            Get
                ' Under Option Strict Off the result is converted to String implicitly on return.
                ' A result that cannot be converted throws at run time, at this line, not at
                ' compile time.
                Return Me.GetPropertyValue("AccrPerPost")
            End Get
            Set(ByVal value As String)
                ' The value goes to SetPropertyValue exactly as given. Nothing in this class
                ' compares its length with the StringSize of 6, so the 6-character limit is not
                ' checked by the setter itself.
                Me.SetPropertyValue("AccrPerPost", value)
            End Set
        End Property
        ''' <summary>
        ''' Account fields are 10 characters wide and subaccount fields 24 throughout the class:
        ''' AccrRev, AR, Disc and Frt. An account or subaccount value from one pair fits any other.
        ''' </summary>
        <DataBinding(PropertyIndex:=2, StringSize:=10)> _
        Public Property AccrRevAcct() As String
            Get
                ' The getter adds no default or trimming of its own. Whatever GetPropertyValue
                ' yields for this key is what the caller receives, after the implicit conversion
                ' to String.
                Return Me.GetPropertyValue("AccrRevAcct")
            End Get
            Set(ByVal value As String)
                ' An account value of exactly 10 characters matches the declared StringSize. The
                ' setter forwards shorter or longer strings unchanged, because it has no length
                ' logic.
                Me.SetPropertyValue("AccrRevAcct", value)
            End Set
        End Property
        ''' <summary>
        ''' Index 3 follows AccrRevAcct at 2 because "AccrRevA" sorts before "AccrRevS". Both share
        ''' the same prefix up to that letter, and A comes before S.
        ''' </summary>
        <DataBinding(PropertyIndex:=3, StringSize:=24)> _
        Public Property AccrRevSub() As String
            Get
                ' This reads the subaccount under its own key only. The paired AccrRevAcct is a
                ' separate key, so reading one never implies anything about the other.
                Return Me.GetPropertyValue("AccrRevSub")
            End Get
            Set(ByVal value As String)
                ' The 24-character subaccount width is set by the attribute, not by this call,
                ' which passes the string through as it is.
                Me.SetPropertyValue("AccrRevSub", value)
            End Set
        End Property
        ''' <summary>
        ''' Same width as ShipRegisterID, so either register ID can be copied into the other.
        ''' </summary>
        <DataBinding(PropertyIndex:=4, StringSize:=10)> _
        Public Property AccrShipRegisterID() As String
            Get
                ' The key here differs from ShipRegisterID's key. Both fields are 10 wide, but
                ' they are stored and read independently.
                Return Me.GetPropertyValue("AccrShipRegisterID")
            End Get
            Set(ByVal value As String)
                ' Writing the accrual register ID leaves ShipRegisterID untouched. Copying between
                ' them takes one read and one write by the caller.
                Me.SetPropertyValue("AccrShipRegisterID", value)
            End Set
        End Property
        ''' <summary>
        ''' Single-character code, like BIInvoice, BMIMultDiv, CuryMultDiv, ShiptoType, Status and
        ''' WorkflowStatus. The class stores the character as given and does not check it against
        ''' any list.
        ''' </summary>
        <DataBinding(PropertyIndex:=5, StringSize:=1)> _
        Public Property AddressType() As String
            Get
                ' A stored one-character code comes back as a String of whatever length was
                ' stored. The getter does not cut it to the declared size of 1.
                Return Me.GetPropertyValue("AddressType")
            End Get
            Set(ByVal value As String)
                ' Assigning "AB" here passes both characters on. Only code outside this setter
                ' could hold the field to its StringSize of 1.
                Me.SetPropertyValue("AddressType", value)
            End Set
        End Property
        ''' <summary>
        ''' Flags in this class are Int16, not Boolean. Under Option Strict Off, assigning True
        ''' stores -1 and False stores 0. A flag set from a Boolean therefore reads back as -1, not
        ''' 1, so tests should compare with zero rather than with 1.
        ''' </summary>
        <DataBinding(PropertyIndex:=6)> _
        Public Property AdminHold() As Int16
            Get
                ' The Int16 return means a stored value is converted to the range -32768 to 32767
                ' on the way out. A value outside that range throws OverflowException at this
                ' Return.
                Return Me.GetPropertyValue("AdminHold")
            End Get
            Set(ByVal value As Int16)
                ' For example, a caller assigning CInt(40000) fails before SetPropertyValue runs,
                ' because 40000 cannot become the Int16 parameter.
                Me.SetPropertyValue("AdminHold", value)
            End Set
        End Property
        ''' <summary>
        ''' 15 wide, the same as InvcNbr, OrdNbr, ShipperID, BlktOrdNbr and CustID.
        ''' </summary>
        <DataBinding(PropertyIndex:=7, StringSize:=15)> _
        Public Property AppliedToDocRef() As String
            Get
                ' The reference is read under its own key. It is not derived from InvcNbr or
                ' OrdNbr, even though those share its width of 15.
                Return Me.GetPropertyValue("AppliedToDocRef")
            End Get
            Set(ByVal value As String)
                ' The setter does not look up or confirm the referenced document. It only stores
                ' the string under "AppliedToDocRef".
                Me.SetPropertyValue("AppliedToDocRef", value)
            End Set
        End Property
        ''' <summary>
        ''' ARAcct at index 8 comes after AppliedToDocRef at 7 because, ignoring case, "ap" sorts
        ''' before "ar". The capital R in ARAcct does not change its position.
        ''' </summary>
        <DataBinding(PropertyIndex:=8, StringSize:=10)> _
        Public Property ARAcct() As String
            Get
                ' The value returned comes only from this key. The account is not built from ARSub
                ' or any other field.
                Return Me.GetPropertyValue("ARAcct")
            End Get
            Set(ByVal value As String)
                ' Setting the receivable account leaves ARSub alone. The account and subaccount
                ' pair must be written as two calls.
                Me.SetPropertyValue("ARAcct", value)
            End Set
        End Property
        ''' <summary>
        ''' ARBatNbr and INBatNbr are both 10 wide. They sit under different keys, so one batch
        ''' number never fills the other.
        ''' </summary>
        <DataBinding(PropertyIndex:=9, StringSize:=10)> _
        Public Property ARBatNbr() As String
            Get
                ' The batch number is returned as a String under Option Strict Off conversion.
                ' There is no numeric form of it in this class.
                Return Me.GetPropertyValue("ARBatNbr")
            End Get
            Set(ByVal value As String)
                ' Because the type is String, a numeric batch value such as 42 must be turned into
                ' text by the caller before this setter receives it.
                Me.SetPropertyValue("ARBatNbr", value)
            End Set
        End Property
        ''' <summary>
        ''' Two characters wide, the same as CertID.
        ''' </summary>
        <DataBinding(PropertyIndex:=10, StringSize:=2)> _
        Public Property ARDocType() As String
            Get
                ' The two-character document type is returned under its own key, with no mapping
                ' to any description.
                Return Me.GetPropertyValue("ARDocType")
            End Get
            Set(ByVal value As String)
                ' A code longer than 2 characters is forwarded as given. The width is declared
                ' only in the DataBinding attribute above.
                Me.SetPropertyValue("ARDocType", value)
            End Set
        End Property
        ''' <summary>
        ''' ARSub at 11 follows ARDocType at 10 because "ard" sorts before "ars".
        ''' </summary>
        <DataBinding(PropertyIndex:=11, StringSize:=24)> _
        Public Property ARSub() As String
            Get
                ' The receivable subaccount is read independently of DiscSub, FrtSub and
                ' AccrRevSub, although all four are 24 wide.
                Return Me.GetPropertyValue("ARSub")
            End Get
            Set(ByVal value As String)
                ' The value is stored under "ARSub" only. Changing ARAcct beforehand or afterward
                ' has no effect on it.
                Me.SetPropertyValue("ARSub", value)
            End Set
        End Property
        ''' <summary>
        ''' ASID at 12 comes after ARSub at 11 because "ar" sorts before "as". Both ASID and ASID01
        ''' are Integer, with no StringSize.
        ''' </summary>
        <DataBinding(PropertyIndex:=12)> _
        Public Property ASID() As Integer
            Get
                ' The Integer conversion on return accepts values up to 2,147,483,647. A larger
                ' stored number throws OverflowException here.
                Return Me.GetPropertyValue("ASID")
            End Get
            Set(ByVal value As Integer)
                ' This key is distinct from "ASID01". Writing one of the two never updates the
                ' other.
                Me.SetPropertyValue("ASID", value)
            End Set
        End Property
        ''' <summary>
        ''' ASID01 sorts right after ASID because a name that is a prefix of another comes first, so
        ''' index 13 follows 12.
        ''' </summary>
        <DataBinding(PropertyIndex:=13)> _
        Public Property ASID01() As Integer
            Get
                ' The result is read under "ASID01", a separate key from "ASID".
                Return Me.GetPropertyValue("ASID01")
            End Get
            Set(ByVal value As Integer)
                ' Each of ASID and ASID01 has its own setter call. Both must be written to keep
                ' any relation between them.
                Me.SetPropertyValue("ASID01", value)
            End Set
        End Property
        ''' <summary>
        ''' At 20 characters, AuthNbr is the only property in the class with that StringSize.
        ''' </summary>
        <DataBinding(PropertyIndex:=14, StringSize:=20)> _
        Public Property AuthNbr() As String
            Get
                ' The authorization number is returned as a String. Leading zeros in the stored
                ' text are kept, because no numeric conversion happens.
                Return Me.GetPropertyValue("AuthNbr")
            End Get
            Set(ByVal value As String)
                ' The string passes to SetPropertyValue unaltered, so surrounding spaces in the
                ' caller's value are stored too.
                Me.SetPropertyValue("AuthNbr", value)
            End Set
        End Property
        ''' <summary>
        ''' Int16 flag at index 15. AuthNbr at 14 precedes it because "aut" and "aut" tie and then
        ''' "h" sorts before "o".
        ''' </summary>
        <DataBinding(PropertyIndex:=15)> _
        Public Property AutoReleaseReturn() As Int16
            Get
                ' The flag comes back as Int16. A non-zero value such as -1 or 1 is returned as
                ' stored, not normalized.
                Return Me.GetPropertyValue("AutoReleaseReturn")
            End Get
            Set(ByVal value As Int16)
                ' The setter does not map True and False itself. Conversion to Int16 happens at
                ' the caller's assignment, before this line.
                Me.SetPropertyValue("AutoReleaseReturn", value)
            End Set
        End Property
        ''' <summary>
        ''' Money and quantity fields are Double, so decimal amounts are binary approximations. For
        ''' example, 0.1 + 0.2 gives 0.30000000000000004. Round to the needed places before
        ''' comparing totals or testing for zero balance.
        ''' </summary>
        <DataBinding(PropertyIndex:=16)> _
        Public Property BalDue() As Double
            Get
                ' The amount is converted to Double on return. For example, Math.Round(2.675, 2)
                ' gives 2.67, because 2.675 is held as a value slightly below it.
                Return Me.GetPropertyValue("BalDue")
            End Get
            Set(ByVal value As Double)
                ' The balance is stored as given. The setter does no rounding, so any rounding to
                ' currency places must happen before the assignment.
                Me.SetPropertyValue("BalDue", value)
            End Set
        End Property
        ''' <summary>
        ''' BIInvoice at 17 follows BalDue at 16 because, ignoring case, "ba" sorts before "bi".
        ''' </summary>
        <DataBinding(PropertyIndex:=17, StringSize:=1)> _
        Public Property BIInvoice() As String
            Get
                ' The single-character code is returned as a String under this key, with no
                ' interpretation of its value.
                Return Me.GetPropertyValue("BIInvoice")
            End Get
            Set(ByVal value As String)
                ' As with the other one-character codes, a longer string is forwarded unchanged.
                Me.SetPropertyValue("BIInvoice", value)
            End Set
        End Property
        ''' <summary>
        ''' Billing and shipping addresses have matching widths: Addr1 and Addr2 60, Attn 30, City
        ''' 30, Country 3, Name 60, Phone 30, State 3 and Zip 10. Copying one block onto the other
        ''' field by field never needs a wider target.
        ''' </summary>
        <DataBinding(PropertyIndex:=18, StringSize:=60)> _
        Public Property BillAddr1() As String
            Get
                ' BillAddr1 at 18 follows BIInvoice at 17 because "biin" sorts before "bill".
                Return Me.GetPropertyValue("BillAddr1")
            End Get
            Set(ByVal value As String)
                ' The first address line is stored under its own key. ShipAddr1 is separate and is
                ' not updated by this write.
                Me.SetPropertyValue("BillAddr1", value)
            End Set
        End Property
        ''' <summary>
        ''' BillAddr2 is the second of two 60-character address lines, numbered 1 and 2 in the key
        ''' strings.
        ''' </summary>
        <DataBinding(PropertyIndex:=19, StringSize:=60)> _
        Public Property BillAddr2() As String
            Get
                ' This reads only the second line. Composing a full address means reading
                ' BillAddr1 and BillAddr2 separately.
                Return Me.GetPropertyValue("BillAddr2")
            End Get
            Set(ByVal value As String)
                ' Writing the second line leaves the first as it was.
                Me.SetPropertyValue("BillAddr2", value)
            End Set
        End Property
        ''' <summary>
        ''' Int16 flag kept beside the billing address strings. It is stored separately, so setting
        ''' it alters none of the BillAddr fields.
        ''' </summary>
        <DataBinding(PropertyIndex:=20)> _
        Public Property BillAddrSpecial() As Int16
            Get
                ' Returns the flag as Int16. Its value has no effect on what the Bill address
                ' getters return, since each reads its own key.
                Return Me.GetPropertyValue("BillAddrSpecial")
            End Get
            Set(ByVal value As Int16)
                ' Stores the flag under "BillAddrSpecial". ShipAddrSpecial is a separate key with
                ' the same Int16 type.
                Me.SetPropertyValue("BillAddrSpecial", value)
            End Set
        End Property
        ''' <summary>
        ''' BillAttn at 21 follows BillAddrSpecial at 20 because "billad" sorts before "billat".
        ''' </summary>
        <DataBinding(PropertyIndex:=21, StringSize:=30)> _
        Public Property BillAttn() As String
            Get
                ' The attention line is returned as a String from its own key.
                Return Me.GetPropertyValue("BillAttn")
            End Get
            Set(ByVal value As String)
                ' The attention value is written without length checks against its width of 30.
                Me.SetPropertyValue("BillAttn", value)
            End Set
        End Property
        ''' <summary>
        ''' BillCity at index 22 follows BillAttn at 21 because "billa" sorts before "billc".
        ''' </summary>
        <DataBinding(PropertyIndex:=22, StringSize:=30)> _
        Public Property BillCity() As String
            Get
                ' The city is read independently of BillState and BillZip.
                Return Me.GetPropertyValue("BillCity")
            End Get
            Set(ByVal value As String)
                ' The city is stored under "BillCity" alone. No other billing field changes.
                Me.SetPropertyValue("BillCity", value)
            End Set
        End Property
        ''' <summary>
        ''' At width 3, a three-letter code such as "USA" fills the field exactly.
        ''' </summary>
        <DataBinding(PropertyIndex:=23, StringSize:=3)> _
        Public Property BillCountry() As String
            Get
                ' Country is returned as stored. The getter adds no padding to reach 3 characters.
                Return Me.GetPropertyValue("BillCountry")
            End Get
            Set(ByVal value As String)
                ' The setter passes any length through. A 2-character code is stored as 2
                ' characters here.
                Me.SetPropertyValue("BillCountry", value)
            End Set
        End Property
        ''' <summary>
        ''' BillName at 24 comes after BillCountry at 23 because "billc" sorts before "billn".
        ''' </summary>
        <DataBinding(PropertyIndex:=24, StringSize:=60)> _
        Public Property BillName() As String
            Get
                ' The billing name is read from its own key and is not derived from CustID.
                Return Me.GetPropertyValue("BillName")
            End Get
            Set(ByVal value As String)
                ' The setter stores the name only. CustID and BillName are written separately.
                Me.SetPropertyValue("BillName", value)
            End Set
        End Property
        ''' <summary>
        ''' At width 30, a formatted number such as "+1 (555) 555-0100" uses 17 characters.
        ''' </summary>
        <DataBinding(PropertyIndex:=25, StringSize:=30)> _
        Public Property BillPhone() As String
            Get
                ' The phone is returned as text, so its formatting characters are kept.
                Return Me.GetPropertyValue("BillPhone")
            End Get
            Set(ByVal value As String)
                ' The setter accepts any string. No format or digit check is made here.
                Me.SetPropertyValue("BillPhone", value)
            End Set
        End Property
        ''' <summary>
        ''' BillState at 26 sorts after BillPhone at 25 because "billp" sorts before "bills".
        ''' </summary>
        <DataBinding(PropertyIndex:=26, StringSize:=3)> _
        Public Property BillState() As String
            Get
                ' The state code comes back from its own key as a String.
                Return Me.GetPropertyValue("BillState")
            End Get
            Set(ByVal value As String)
                ' A state value longer than 3 characters passes through this setter unchanged.
                Me.SetPropertyValue("BillState", value)
            End Set
        End Property
        ''' <summary>
        ''' Int16 flag at index 27, placed between BillState and BillZip in name order.
        ''' </summary>
        <DataBinding(PropertyIndex:=27)> _
        Public Property BillThruProject() As Int16
            Get
                ' Returned as Int16, with the same -32768 to 32767 range as every Int16 property
                ' here.
                Return Me.GetPropertyValue("BillThruProject")
            End Get
            Set(ByVal value As Int16)
                ' Writing this flag changes no project field. ProjectID is a separate 16-character
                ' key.
                Me.SetPropertyValue("BillThruProject", value)
            End Set
        End Property
        ''' <summary>
        ''' BillZip at 28 follows BillThruProject at 27 because "billt" sorts before "billz".
        ''' </summary>
        <DataBinding(PropertyIndex:=28, StringSize:=10)> _
        Public Property BillZip() As String
            Get
                ' The postal code is held as a String, so a code such as "01234" keeps its leading
                ' zero.
                Return Me.GetPropertyValue("BillZip")
            End Get
            Set(ByVal value As String)
                ' A 10-character value such as "12345-6789" exactly fills the declared width.
                Me.SetPropertyValue("BillZip", value)
            End Set
        End Property
        ''' <summary>
        ''' BlktOrdNbr at 29 follows BillZip because "bi" sorts before "bl".
        ''' </summary>
        <DataBinding(PropertyIndex:=29, StringSize:=15)> _
        Public Property BlktOrdNbr() As String
            Get
                ' The blanket order number is read under its own key and is separate from OrdNbr.
                Return Me.GetPropertyValue("BlktOrdNbr")
            End Get
            Set(ByVal value As String)
                ' Both order numbers are 15 wide, but this setter writes only "BlktOrdNbr".
                Me.SetPropertyValue("BlktOrdNbr", value)
            End Set
        End Property
        ''' <summary>
        ''' The BMI fields repeat the Cury rate set one for one. BMICuryID is 4 wide like CuryID,
        ''' BMIRtTp is 6 like CuryRateType, and BMIMultDiv is 1 like CuryMultDiv. Values copy
        ''' between the two sets without widening.
        ''' </summary>
        <DataBinding(PropertyIndex:=30)> _
        Public Property BMICost() As Double
            Get
                ' BMICost at 30 comes after BlktOrdNbr at 29 because "bl" sorts before "bm".
                Return Me.GetPropertyValue("BMICost")
            End Get
            Set(ByVal value As Double)
                ' The cost is stored as a Double without rounding. The same floating-point
                ' approximation applies here as to the other amounts.
                Me.SetPropertyValue("BMICost", value)
            End Set
        End Property
        ''' <summary>
        ''' Index 31 follows BMICost because "bmic" then "o" sorts before "u".
        ''' </summary>
        <DataBinding(PropertyIndex:=31, StringSize:=4)> _
        Public Property BMICuryID() As String
            Get
                ' The currency ID is read independently of CuryID, so the two can differ.
                Return Me.GetPropertyValue("BMICuryID")
            End Get
            Set(ByVal value As String)
                ' Writing BMICuryID does not touch CuryID, and the reverse is also true.
                Me.SetPropertyValue("BMICuryID", value)
            End Set
        End Property
        ''' <summary>
        ''' Dates in this class are Integer properties. This one has no StringSize and is limited to
        ''' 2,147,483,647.
        ''' </summary>
        <DataBinding(PropertyIndex:=32)> _
        Public Property BMIEffDate() As Integer
            Get
                ' The effective date comes back from its own key with no date parsing.
                Return Me.GetPropertyValue("BMIEffDate")
            End Get
            Set(ByVal value As Integer)
                ' The setter stores the Integer as given. Nothing here checks that it forms a
                ' valid date.
                Me.SetPropertyValue("BMIEffDate", value)
            End Set
        End Property
        ''' <summary>
        ''' BMIMultDiv at 33 follows BMIEffDate at 32 because "bmie" sorts before "bmim".
        ''' </summary>
        <DataBinding(PropertyIndex:=33, StringSize:=1)> _
        Public Property BMIMultDiv() As String
            Get
                ' Returned as a one-character String under its own key.
                Return Me.GetPropertyValue("BMIMultDiv")
            End Get
            Set(ByVal value As String)
                ' The setter does not restrict the character to any set of values.
                Me.SetPropertyValue("BMIMultDiv", value)
            End Set
        End Property
        ''' <summary>
        ''' Index 34 follows BMIMultDiv because "bmim" sorts before "bmir".
        ''' </summary>
        <DataBinding(PropertyIndex:=34)> _
        Public Property BMIRate() As Double
            Get
                ' The rate is a Double, so a rate such as 1.1 is stored as an approximation of
                ' 1.1.
                Return Me.GetPropertyValue("BMIRate")
            End Get
            Set(ByVal value As Double)
                ' Writing the rate does not recompute BMICost or any other amount, since the
                ' setter touches only "BMIRate".
                Me.SetPropertyValue("BMIRate", value)
            End Set
        End Property
        ''' <summary>
        ''' BMIRtTp at 35 follows BMIRate at 34 because "bmira" sorts before "bmirt".
        ''' </summary>
        <DataBinding(PropertyIndex:=35, StringSize:=6)> _
        Public Property BMIRtTp() As String
            Get
                ' The rate type comes back as text from its own key.
                Return Me.GetPropertyValue("BMIRtTp")
            End Get
            Set(ByVal value As String)
                ' A 6-character rate type fills the declared width exactly.
                Me.SetPropertyValue("BMIRtTp", value)
            End Set
        End Property
        ''' <summary>
        ''' Int16 holds at most 32767. With VB's default overflow checking, assigning a larger
        ''' Integer throws OverflowException at the setter call. BookCntrMisc, just below, is
        ''' Integer and takes values this field cannot.
        ''' </summary>
        <DataBinding(PropertyIndex:=36)> _
        Public Property BookCntr() As Int16
            Get
                ' Example: a value of 32767 can be stored, while 32767 + 1 computed as Integer and
                ' assigned here throws before the call.
                Return Me.GetPropertyValue("BookCntr")
            End Get
            Set(ByVal value As Int16)
                ' The counter is written as is. No increment logic lives in this class, so any
                ' counting is done by the caller.
                Me.SetPropertyValue("BookCntr", value)
            End Set
        End Property
        ''' <summary>
        ''' BookCntrMisc at 37 follows BookCntr at 36 because a name that is a prefix of another
        ''' sorts first.
        ''' </summary>
        <DataBinding(PropertyIndex:=37)> _
        Public Property BookCntrMisc() As Integer
            Get
                ' As an Integer, this counter reaches 2,147,483,647, far above BookCntr's Int16
                ' ceiling.
                Return Me.GetPropertyValue("BookCntrMisc")
            End Get
            Set(ByVal value As Integer)
                ' Stored under its own key, separately from BookCntr.
                Me.SetPropertyValue("BookCntrMisc", value)
            End Set
        End Property
        ''' <summary>
        ''' BoxCntr at 38 follows BookCntrMisc at 37 because "boo" sorts before "box".
        ''' </summary>
        <DataBinding(PropertyIndex:=38)> _
        Public Property BoxCntr() As Int16
            Get
                ' The box counter is read as Int16. TotBoxes is a separate key and is not computed
                ' from this one.
                Return Me.GetPropertyValue("BoxCntr")
            End Get
            Set(ByVal value As Int16)
                ' Setting BoxCntr leaves TotBoxes unchanged, and the reverse is also true.
                Me.SetPropertyValue("BoxCntr", value)
            End Set
        End Property
        ''' <summary>
        ''' BuildActQty at 39 follows BoxCntr at 38 because "bo" sorts before "bu".
        ''' </summary>
        <DataBinding(PropertyIndex:=39)> _
        Public Property BuildActQty() As Double
            Get
                ' The actual quantity is a Double, kept apart from BuildQty.
                Return Me.GetPropertyValue("BuildActQty")
            End Get
            Set(ByVal value As Double)
                ' Writing the actual quantity does not adjust BuildQty or BuildTotalCost.
                Me.SetPropertyValue("BuildActQty", value)
            End Set
        End Property
        ''' <summary>
        ''' Integer date at index 40, sorted by "buildc" after "builda".
        ''' </summary>
        <DataBinding(PropertyIndex:=40)> _
        Public Property BuildCmpltDate() As Integer
            Get
                ' The completion date is returned from its own key with no conversion to a date
                ' type.
                Return Me.GetPropertyValue("BuildCmpltDate")
            End Get
            Set(ByVal value As Integer)
                ' The setter stores any Integer. Zero is passed on like any other value.
                Me.SetPropertyValue("BuildCmpltDate", value)
            End Set
        End Property
        ''' <summary>
        ''' At 30 characters, this is wider than the 15-character order and document numbers.
        ''' </summary>
        <DataBinding(PropertyIndex:=41, StringSize:=30)> _
        Public Property BuildInvtID() As String
            Get
                ' The inventory ID is returned as text exactly as stored.
                Return Me.GetPropertyValue("BuildInvtID")
            End Get
            Set(ByVal value As String)
                ' This write does not look up the item. It only stores the string.
                Me.SetPropertyValue("BuildInvtID", value)
            End Set
        End Property
        ''' <summary>
        ''' BuildLotSerCntr at 42 follows BuildInvtID at 41 because "buildi" sorts before "buildl".
        ''' </summary>
        <DataBinding(PropertyIndex:=42)> _
        Public Property BuildLotSerCntr() As Integer
            Get
                ' Integer counter read under its own key.
                Return Me.GetPropertyValue("BuildLotSerCntr")
            End Get
            Set(ByVal value As Integer)
                ' The setter stores the counter unchanged, with no increment done here.
                Me.SetPropertyValue("BuildLotSerCntr", value)
            End Set
        End Property
        ''' <summary>
        ''' BuildQty at 43 follows BuildLotSerCntr at 42 because "buildl" sorts before "buildq".
        ''' </summary>
        <DataBinding(PropertyIndex:=43)> _
        Public Property BuildQty() As Double
            Get
                ' Planned quantity as a Double. Compare it with BuildActQty only after rounding
                ' both.
                Return Me.GetPropertyValue("BuildQty")
            End Get
            Set(ByVal value As Double)
                ' Writing BuildQty recomputes nothing. BuildTotalCost stays as it was.
                Me.SetPropertyValue("BuildQty", value)
            End Set
        End Property
        ''' <summary>
        ''' This base amount is spelled BuildTotalCost, while its Cury counterpart is
        ''' CuryBuildTotCost, so the two names do not differ only by the Cury prefix.
        ''' </summary>
        <DataBinding(PropertyIndex:=44)> _
        Public Property BuildTotalCost() As Double
            Get
                ' Returned as a Double from the "BuildTotalCost" key.
                Return Me.GetPropertyValue("BuildTotalCost")
            End Get
            Set(ByVal value As Double)
                ' Setting the base cost leaves CuryBuildTotCost unchanged.
                Me.SetPropertyValue("BuildTotalCost", value)
            End Set
        End Property
        ''' <summary>
        ''' BuyerID at 45 follows BuildTotalCost at 44 because "bui" sorts before "buy".
        ''' </summary>
        <DataBinding(PropertyIndex:=45, StringSize:=10)> _
        Public Property BuyerID() As String
            Get
                ' The buyer ID and BuyerName are read from separate keys, so one is not looked up
                ' from the other.
                Return Me.GetPropertyValue("BuyerID")
            End Get
            Set(ByVal value As String)
                ' Writing the ID does not fill in BuyerName.
                Me.SetPropertyValue("BuyerID", value)
            End Set
        End Property
        ''' <summary>
        ''' At width 60, the buyer name matches the width of BillName and ShipName.
        ''' </summary>
        <DataBinding(PropertyIndex:=46, StringSize:=60)> _
        Public Property BuyerName() As String
            Get
                ' Returned as stored text under "BuyerName".
                Return Me.GetPropertyValue("BuyerName")
            End Get
            Set(ByVal value As String)
                ' The name is written independently of BuyerID.
                Me.SetPropertyValue("BuyerName", value)
            End Set
        End Property
        ''' <summary>
        ''' CancelBO, Cancelled and CancelOrder are independent Int16 fields, and DateCancelled is a
        ''' separate Integer. Setting one does not touch the others.
        ''' </summary>
        <DataBinding(PropertyIndex:=47)> _
        Public Property CancelBO() As Int16
            Get
                ' Index 47 follows BuyerName at 46 because "bu" sorts before "ca".
                Return Me.GetPropertyValue("CancelBO")
            End Get
            Set(ByVal value As Int16)
                ' The setter stores only the back-order flag. Cancelled and CancelOrder keep their
                ' values.
                Me.SetPropertyValue("CancelBO", value)
            End Set
        End Property
        ''' <summary>
        ''' Cancelled at 48 follows CancelBO at 47 because "cancelb" sorts before "cancell".
        ''' </summary>
        <DataBinding(PropertyIndex:=48)> _
        Public Property Cancelled() As Int16
            Get
                ' Returned as Int16, so a caller testing it should compare with zero, as with the
                ' other flags.
                Return Me.GetPropertyValue("Cancelled")
            End Get
            Set(ByVal value As Int16)
                ' Setting this flag does not set DateCancelled. The date must be written
                ' separately.
                Me.SetPropertyValue("Cancelled", value)
            End Set
        End Property
        ''' <summary>
        ''' CancelOrder at 49 follows Cancelled at 48 because "cancell" sorts before "cancelo".
        ''' </summary>
        <DataBinding(PropertyIndex:=49)> _
        Public Property CancelOrder() As Int16
            Get
                ' Returned under "CancelOrder", a separate key from "Cancelled".
                Return Me.GetPropertyValue("CancelOrder")
            End Get
            Set(ByVal value As Int16)
                ' Writing this flag changes neither Cancelled nor CancelBO.
                Me.SetPropertyValue("CancelOrder", value)
            End Set
        End Property
        ''' <summary>
        ''' CertID at 50 follows CancelOrder at 49 because "ca" sorts before "ce".
        ''' </summary>
        <DataBinding(PropertyIndex:=50, StringSize:=2)> _
        Public Property CertID() As String
            Get
                ' The two-character certificate ID is read from its own key.
                Return Me.GetPropertyValue("CertID")
            End Get
            Set(ByVal value As String)
                ' A longer value passes through, since the width of 2 is only declared in the
                ' attribute.
                Me.SetPropertyValue("CertID", value)
            End Set
        End Property
        ''' <summary>
        ''' CertNoteID at 51 follows CertID at 50 because a name that is a prefix of another sorts
        ''' first.
        ''' </summary>
        <DataBinding(PropertyIndex:=51)> _
        Public Property CertNoteID() As Integer
            Get
                ' Integer note reference, separate from NoteID at index 120.
                Return Me.GetPropertyValue("CertNoteID")
            End Get
            Set(ByVal value As Integer)
                ' Writing CertNoteID does not change NoteID.
                Me.SetPropertyValue("CertNoteID", value)
            End Set
        End Property
        ''' <summary>
        ''' Held as a 15-character string, while DiscPct and CmmnPct are Double. The value must be
        ''' converted before any arithmetic.
        ''' </summary>
        <DataBinding(PropertyIndex:=52, StringSize:=15)> _
        Public Property ChainDisc() As String
            Get
                ' Because the result is a String, a caller that needs a number must convert it. A
                ' blank or non-numeric string makes that conversion throw.
                Return Me.GetPropertyValue("ChainDisc")
            End Get
            Set(ByVal value As String)
                ' The discount text is stored as given, with no parsing into DiscPct.
                Me.SetPropertyValue("ChainDisc", value)
            End Set
        End Property
        ''' <summary>
        ''' CmmnPct at 53 follows ChainDisc at 52 because "ch" sorts before "cm".
        ''' </summary>
        <DataBinding(PropertyIndex:=53)> _
        Public Property CmmnPct() As Double
            Get
                ' The percentage comes back as a Double under its own key.
                Return Me.GetPropertyValue("CmmnPct")
            End Get
            Set(ByVal value As Double)
                ' The setter stores the percentage without range checks, so negative values and
                ' values over 100 are forwarded too.
                Me.SetPropertyValue("CmmnPct", value)
            End Set
        End Property
        ''' <summary>
        ''' ConsolInv at 54 follows CmmnPct at 53 because "cm" sorts before "co".
        ''' </summary>
        <DataBinding(PropertyIndex:=54)> _
        Public Property ConsolInv() As Int16
            Get
                ' Int16 flag read under "ConsolInv".
                Return Me.GetPropertyValue("ConsolInv")
            End Get
            Set(ByVal value As Int16)
                ' The flag is stored alone. No invoice fields change with it.
                Me.SetPropertyValue("ConsolInv", value)
            End Set
        End Property
        ''' <summary>
        ''' ContractNbr shares its width of 25 with CustOrdNbr and TrackingNbr.
        ''' </summary>
        <DataBinding(PropertyIndex:=55, StringSize:=25)> _
        Public Property ContractNbr() As String
            Get
                ' Returned as text from its own key.
                Return Me.GetPropertyValue("ContractNbr")
            End Get
            Set(ByVal value As String)
                ' A 25-character contract number fills the width exactly. Longer text is forwarded
                ' unchanged.
                Me.SetPropertyValue("ContractNbr", value)
            End Set
        End Property
        ''' <summary>
        ''' CpnyID at 56 follows ContractNbr at 55 because "co" sorts before "cp".
        ''' </summary>
        <DataBinding(PropertyIndex:=56, StringSize:=10)> _
        Public Property CpnyID() As String
            Get
                ' The company ID is read under "CpnyID". Its width of 10 matches the site and
                ' account fields.
                Return Me.GetPropertyValue("CpnyID")
            End Get
            Set(ByVal value As String)
                ' Writing CpnyID does not alter any account or site field.
                Me.SetPropertyValue("CpnyID", value)
            End Set
        End Property
        ''' <summary>
        ''' The day count is Int16, so it has the 32767 ceiling, while the approval limit is a
        ''' Double amount.
        ''' </summary>
        <DataBinding(PropertyIndex:=57)> _
        Public Property CreditApprDays() As Int16
            Get
                ' Returned as Int16. A count of 400 days fits, while 40000 would not.
                Return Me.GetPropertyValue("CreditApprDays")
            End Get
            Set(ByVal value As Int16)
                ' The setter does not tie the day count to CreditApprLimit. Each is written on its
                ' own.
                Me.SetPropertyValue("CreditApprDays", value)
            End Set
        End Property
        ''' <summary>
        ''' CreditApprLimit at 58 follows CreditApprDays at 57 because "creditapprd" sorts before
        ''' "creditapprl".
        ''' </summary>
        <DataBinding(PropertyIndex:=58)> _
        Public Property CreditApprLimit() As Double
            Get
                ' The limit comes back as a Double, so compare it with totals only after rounding
                ' both.
                Return Me.GetPropertyValue("CreditApprLimit")
            End Get
            Set(ByVal value As Double)
                ' The limit is stored without checking it against BalDue or any total.
                Me.SetPropertyValue("CreditApprLimit", value)
            End Set
        End Property
        ''' <summary>
        ''' CreditChk at 59 follows CreditApprLimit at 58 because "credita" sorts before "creditc".
        ''' </summary>
        <DataBinding(PropertyIndex:=59)> _
        Public Property CreditChk() As Int16
            Get
                ' Int16 flag read from its own key.
                Return Me.GetPropertyValue("CreditChk")
            End Get
            Set(ByVal value As Int16)
                ' Setting CreditChk does not set CreditHold. The two flags are independent.
                Me.SetPropertyValue("CreditChk", value)
            End Set
        End Property
        ''' <summary>
        ''' CreditHold at 60 follows CreditChk at 59 because "creditc" sorts before "crediti".
        ''' </summary>
        <DataBinding(PropertyIndex:=60)> _
        Public Property CreditHold() As Int16
            Get
                ' Returned as Int16. A non-zero value reads back exactly as stored.
                Return Me.GetPropertyValue("CreditHold")
            End Get
            Set(ByVal value As Int16)
                ' Writing the hold flag does not stamp CreditHoldDate.
                Me.SetPropertyValue("CreditHold", value)
            End Set
        End Property
        ''' <summary>
        ''' CreditHoldDate at 61 follows CreditHold at 60 because a name that is a prefix of another
        ''' sorts first.
        ''' </summary>
        <DataBinding(PropertyIndex:=61)> _
        Public Property CreditHoldDate() As Integer
            Get
                ' The hold date is an Integer read from its own key.
                Return Me.GetPropertyValue("CreditHoldDate")
            End Get
            Set(ByVal value As Integer)
                ' The date is stored separately from the flag, so clearing CreditHold leaves the
                ' date in place.
                Me.SetPropertyValue("CreditHoldDate", value)
            End Set
        End Property
        ''' <summary>
        ''' Audit fields have matching widths on both sides: Crtd_Prog and LUpd_Prog are 8,
        ''' Crtd_User and LUpd_User are 10. Date-times are Integer, so copying created values to
        ''' last-update values needs no conversion.
        ''' </summary>
        <DataBinding(PropertyIndex:=62)> _
        Public Property Crtd_DateTime() As Integer
            Get
                ' Crtd_DateTime is one Integer, unlike the split LastAppendDate and
                ' LastAppendTime.
                Return Me.GetPropertyValue("Crtd_DateTime")
            End Get
            Set(ByVal value As Integer)
                ' The setter does not fill the creation time automatically. The caller supplies
                ' it.
                Me.SetPropertyValue("Crtd_DateTime", value)
            End Set
        End Property
        ''' <summary>
        ''' Crtd_Prog at 63 follows Crtd_DateTime at 62 because "crtd_d" sorts before "crtd_p".
        ''' </summary>
        <DataBinding(PropertyIndex:=63, StringSize:=8)> _
        Public Property Crtd_Prog() As String
            Get
                ' The 8-character program ID is returned as stored.
                Return Me.GetPropertyValue("Crtd_Prog")
            End Get
            Set(ByVal value As String)
                ' Writing Crtd_Prog leaves LUpd_Prog unchanged.
                Me.SetPropertyValue("Crtd_Prog", value)
            End Set
        End Property
        ''' <summary>
        ''' Crtd_User at 64 follows Crtd_Prog at 63 because "crtd_p" sorts before "crtd_u".
        ''' </summary>
        <DataBinding(PropertyIndex:=64, StringSize:=10)> _
        Public Property Crtd_User() As String
            Get
                ' Returned as text from the "Crtd_User" key.
                Return Me.GetPropertyValue("Crtd_User")
            End Get
            Set(ByVal value As String)
                ' The created-by user is written only here. LUpd_User is a separate key.
                Me.SetPropertyValue("Crtd_User", value)
            End Set
        End Property
        ''' <summary>
        ''' Each Cury field has a base-named counterpart, such as CuryBalDue and BalDue. Every
        ''' setter writes only its own key, so changing one side leaves the other as it was; both
        ''' must be set explicitly.
        ''' </summary>
        <DataBinding(PropertyIndex:=65)> _
        Public Property CuryBalDue() As Double
            Get
                ' CuryBalDue at 65 follows Crtd_User at 64 because "cr" sorts before "cu".
                Return Me.GetPropertyValue("CuryBalDue")
            End Get
            Set(ByVal value As Double)
                ' The currency balance is stored alone, so BalDue must be set separately to keep
                ' the pair in line.
                Me.SetPropertyValue("CuryBalDue", value)
            End Set
        End Property
        ''' <summary>
        ''' Index 66 follows CuryBalDue because "curyba" sorts before "curybu".
        ''' </summary>
        <DataBinding(PropertyIndex:=66)> _
        Public Property CuryBuildTotCost() As Double
            Get
                ' Returned as a Double from "CuryBuildTotCost".
                Return Me.GetPropertyValue("CuryBuildTotCost")
            End Get
            Set(ByVal value As Double)
                ' The base amount it pairs with is BuildTotalCost, which this setter does not
                ' update.
                Me.SetPropertyValue("CuryBuildTotCost", value)
            End Set
        End Property
        ''' <summary>
        ''' CuryEffDate at 67 follows CuryBuildTotCost at 66 because "curyb" sorts before "curye".
        ''' </summary>
        <DataBinding(PropertyIndex:=67)> _
        Public Property CuryEffDate() As Integer
            Get
                ' Integer effective date, separate from BMIEffDate.
                Return Me.GetPropertyValue("CuryEffDate")
            End Get
            Set(ByVal value As Integer)
                ' Writing this date changes neither CuryRate nor BMIEffDate.
                Me.SetPropertyValue("CuryEffDate", value)
            End Set
        End Property
        ''' <summary>
        ''' Four characters wide, the same as BMICuryID.
        ''' </summary>
        <DataBinding(PropertyIndex:=68, StringSize:=4)> _
        Public Property CuryID() As String
            Get
                ' The currency ID is returned as a 4-character String, stored under its own key.
                Return Me.GetPropertyValue("CuryID")
            End Get
            Set(ByVal value As String)
                ' Changing CuryID does not convert or update any Cury amount. Those keep their
                ' stored values.
                Me.SetPropertyValue("CuryID", value)
            End Set
        End Property
        ''' <summary>
        ''' CuryMultDiv at 69 follows CuryID at 68 because "curyi" sorts before "curym".
        ''' </summary>
        <DataBinding(PropertyIndex:=69, StringSize:=1)> _
        Public Property CuryMultDiv() As String
            Get
                ' Returned as a one-character String. The class does not interpret it.
                Return Me.GetPropertyValue("CuryMultDiv")
            End Get
            Set(ByVal value As String)
                ' Writing this code does not recompute any amount from CuryRate.
                Me.SetPropertyValue("CuryMultDiv", value)
            End Set
        End Property
        ''' <summary>
        ''' CuryPremFrtAmt at 70 follows CuryMultDiv at 69 because "curym" sorts before "curyp".
        ''' </summary>
        <DataBinding(PropertyIndex:=70)> _
        Public Property CuryPremFrtAmt() As Double
            Get
                ' The currency premium freight amount is read from its own key.
                Return Me.GetPropertyValue("CuryPremFrtAmt")
            End Get
            Set(ByVal value As Double)
                ' The setter leaves PremFrtAmt and the PremFrt flag as they were.
                Me.SetPropertyValue("CuryPremFrtAmt", value)
            End Set
        End Property
        ''' <summary>
        ''' CuryRate at 71 follows CuryPremFrtAmt at 70 because "curyp" sorts before "curyr".
        ''' </summary>
        <DataBinding(PropertyIndex:=71)> _
        Public Property CuryRate() As Double
            Get
                ' The rate is a Double. Values such as 0.1 are stored only approximately.
                Return Me.GetPropertyValue("CuryRate")
            End Get
            Set(ByVal value As Double)
                ' Setting the rate triggers no recalculation, because this setter writes only
                ' "CuryRate".
                Me.SetPropertyValue("CuryRate", value)
            End Set
        End Property
        ''' <summary>
        ''' CuryRateType at 72 follows CuryRate at 71 because a name that is a prefix of another
        ''' sorts first.
        ''' </summary>
        <DataBinding(PropertyIndex:=72, StringSize:=6)> _
        Public Property CuryRateType() As String
            Get
                ' The rate type comes back as text, the same width of 6 as BMIRtTp.
                Return Me.GetPropertyValue("CuryRateType")
            End Get
            Set(ByVal value As String)
                ' Writing the type does not touch BMIRtTp.
                Me.SetPropertyValue("CuryRateType", value)
            End Set
        End Property
        ''' <summary>
        ''' CuryTotFrtCost at 73 follows CuryRateType at 72 because "curyr" sorts before "curyt".
        ''' </summary>
        <DataBinding(PropertyIndex:=73)> _
        Public Property CuryTotFrtCost() As Double
            Get
                ' The currency freight cost is read apart from TotFrtCost.
                Return Me.GetPropertyValue("CuryTotFrtCost")
            End Get
            Set(ByVal value As Double)
                ' Write TotFrtCost separately to keep the two in step.
                Me.SetPropertyValue("CuryTotFrtCost", value)
            End Set
        End Property
        ''' <summary>
        ''' CuryTotFrtInvc at 74 follows CuryTotFrtCost at 73 because "curytotfrtc" sorts before
        ''' "curytotfrti".
        ''' </summary>
        <DataBinding(PropertyIndex:=74)> _
        Public Property CuryTotFrtInvc() As Double
            Get
                ' Returned as a Double under its own key.
                Return Me.GetPropertyValue("CuryTotFrtInvc")
            End Get
            Set(ByVal value As Double)
                ' Stored without affecting CuryTotInvc. Invoice totals are not summed in this
                ' class.
                Me.SetPropertyValue("CuryTotFrtInvc", value)
            End Set
        End Property
        ''' <summary>
        ''' CuryTotInvc at 75 follows CuryTotFrtInvc at 74 because "curytotf" sorts before
        ''' "curytoti".
        ''' </summary>
        <DataBinding(PropertyIndex:=75)> _
        Public Property CuryTotInvc() As Double
            Get
                ' The total is read as stored. It is not computed from CuryTotMerch, CuryTotTax or
                ' any other field.
                Return Me.GetPropertyValue("CuryTotInvc")
            End Get
            Set(ByVal value As Double)
                ' A caller that sums components into this total should round the sum first,
                ' because Double addition is inexact. For example, adding 0.1 ten times gives
                ' 0.9999999999999999.
                Me.SetPropertyValue("CuryTotInvc", value)
            End Set
        End Property
        ''' <summary>
        ''' CuryTotLineDisc at 76 follows CuryTotInvc at 75 because "curytoti" sorts before
        ''' "curytotl".
        ''' </summary>
        <DataBinding(PropertyIndex:=76)> _
        Public Property CuryTotLineDisc() As Double
            Get
                ' The line-discount total is returned from its own key.
                Return Me.GetPropertyValue("CuryTotLineDisc")
            End Get
            Set(ByVal value As Double)
                ' Writing it does not change CuryWholeOrdDisc or TotLineDisc.
                Me.SetPropertyValue("CuryTotLineDisc", value)
            End Set
        End Property
        ''' <summary>
        ''' CuryTotMerch at 77 follows CuryTotLineDisc at 76 because "curytotl" sorts before
        ''' "curytotm".
        ''' </summary>
        <DataBinding(PropertyIndex:=77)> _
        Public Property CuryTotMerch() As Double
            Get
                ' Returned as a Double under "CuryTotMerch".
                Return Me.GetPropertyValue("CuryTotMerch")
            End Get
            Set(ByVal value As Double)
                ' The merchandise total is stored alone, with no rollup into CuryTotInvc.
                Me.SetPropertyValue("CuryTotMerch", value)
            End Set
        End Property
        ''' <summary>
        ''' CuryTotMisc at 78 follows CuryTotMerch at 77 because "curytotme" sorts before
        ''' "curytotmi".
        ''' </summary>
        <DataBinding(PropertyIndex:=78)> _
        Public Property CuryTotMisc() As Double
            Get
                ' The miscellaneous total is read independently of MiscChrgCntr.
                Return Me.GetPropertyValue("CuryTotMisc")
            End Get
            Set(ByVal value As Double)
                ' Stored under its own key only.
                Me.SetPropertyValue("CuryTotMisc", value)
            End Set
        End Property
        ''' <summary>
        ''' CuryTotPmt at 79 follows CuryTotMisc at 78 because "curytotm" sorts before "curytotp".
        ''' </summary>
        <DataBinding(PropertyIndex:=79)> _
        Public Property CuryTotPmt() As Double
            Get
                ' The payment total is returned as stored. CuryBalDue is not derived from it here.
                Return Me.GetPropertyValue("CuryTotPmt")
            End Get
            Set(ByVal value As Double)
                ' Writing payments does not reduce CuryBalDue. The caller updates both.
                Me.SetPropertyValue("CuryTotPmt", value)
            End Set
        End Property
        ''' <summary>
        ''' CuryTotTax at 80 follows CuryTotPmt at 79 because "curytotp" sorts before "curytott".
        ''' </summary>
        <DataBinding(PropertyIndex:=80)> _
        Public Property CuryTotTax() As Double
            Get
                ' Returned as a Double from "CuryTotTax".
                Return Me.GetPropertyValue("CuryTotTax")
            End Get
            Set(ByVal value As Double)
                ' The tax total is not recomputed from the TaxID fields or CuryTotTxbl.
                Me.SetPropertyValue("CuryTotTax", value)
            End Set
        End Property
        ''' <summary>
        ''' CuryTotTxbl at 81 follows CuryTotTax at 80 because "curytota" sorts before "curytotx".
        ''' </summary>
        <DataBinding(PropertyIndex:=81)> _
        Public Property CuryTotTxbl() As Double
            Get
                ' Taxable total, read separately from CuryTotTax.
                Return Me.GetPropertyValue("CuryTotTxbl")
            End Get
            Set(ByVal value As Double)
                ' Writing the taxable total does not recompute the tax.
                Me.SetPropertyValue("CuryTotTxbl", value)
            End Set
        End Property
        ''' <summary>
        ''' CuryWholeOrdDisc at 82 follows CuryTotTxbl at 81 because "curyt" sorts before "curyw".
        ''' </summary>
        <DataBinding(PropertyIndex:=82)> _
        Public Property CuryWholeOrdDisc() As Double
            Get
                ' The whole-order discount is read independently of DiscPct.
                Return Me.GetPropertyValue("CuryWholeOrdDisc")
            End Get
            Set(ByVal value As Double)
                ' Writing this discount does not change WholeOrdDisc.
                Me.SetPropertyValue("CuryWholeOrdDisc", value)
            End Set
        End Property
        ''' <summary>
        ''' CustGLClassID at 83 follows the Cury group because "cury" sorts before "cust".
        ''' </summary>
        <DataBinding(PropertyIndex:=83, StringSize:=4)> _
        Public Property CustGLClassID() As String
            Get
                ' Returned as a 4-character String from its own key.
                Return Me.GetPropertyValue("CustGLClassID")
            End Get
            Set(ByVal value As String)
                ' The class ID is stored as given. No lookup happens here.
                Me.SetPropertyValue("CustGLClassID", value)
            End Set
        End Property
        ''' <summary>
        ''' ShipCustID has the same 15-character width, so a customer ID can be copied into it.
        ''' </summary>
        <DataBinding(PropertyIndex:=84, StringSize:=15)> _
        Public Property CustID() As String
            Get
                ' The customer ID is read from its own key. ShipCustID is not derived from it.
                Return Me.GetPropertyValue("CustID")
            End Get
            Set(ByVal value As String)
                ' Setting CustID does not copy into ShipCustID or fill the billing fields.
                Me.SetPropertyValue("CustID", value)
            End Set
        End Property
        ''' <summary>
        ''' CustOrdNbr at 85 follows CustID at 84 because "custi" sorts before "custo".
        ''' </summary>
        <DataBinding(PropertyIndex:=85, StringSize:=25)> _
        Public Property CustOrdNbr() As String
            Get
                ' The customer's order number is text, 25 wide, separate from OrdNbr.
                Return Me.GetPropertyValue("CustOrdNbr")
            End Get
            Set(ByVal value As String)
                ' The setter writes only this key. OrdNbr keeps its value.
                Me.SetPropertyValue("CustOrdNbr", value)
            End Set
        End Property
        ''' <summary>
        ''' DateCancelled at 86 starts the D names, after CustOrdNbr.
        ''' </summary>
        <DataBinding(PropertyIndex:=86)> _
        Public Property DateCancelled() As Integer
            Get
                ' Integer date returned from its own key.
                Return Me.GetPropertyValue("DateCancelled")
            End Get
            Set(ByVal value As Integer)
                ' Storing a date here does not raise the Cancelled flag.
                Me.SetPropertyValue("DateCancelled", value)
            End Set
        End Property
        ''' <summary>
        ''' Dept at 87 follows DateCancelled at 86 because "da" sorts before "de".
        ''' </summary>
        <DataBinding(PropertyIndex:=87, StringSize:=30)> _
        Public Property Dept() As String
            Get
                ' Returned as a 30-character String, the same width as Div.
                Return Me.GetPropertyValue("Dept")
            End Get
            Set(ByVal value As String)
                ' The setter stores the department alone.
                Me.SetPropertyValue("Dept", value)
            End Set
        End Property
        ''' <summary>
        ''' DiscAcct at 88 follows Dept at 87 because "de" sorts before "di".
        ''' </summary>
        <DataBinding(PropertyIndex:=88, StringSize:=10)> _
        Public Property DiscAcct() As String
            Get
                ' The discount account is read apart from DiscSub.
                Return Me.GetPropertyValue("DiscAcct")
            End Get
            Set(ByVal value As String)
                ' Writing the account leaves DiscSub unchanged.
                Me.SetPropertyValue("DiscAcct", value)
            End Set
        End Property
        ''' <summary>
        ''' DiscPct at 89 follows DiscAcct at 88 because "disca" sorts before "discp".
        ''' </summary>
        <DataBinding(PropertyIndex:=89)> _
        Public Property DiscPct() As Double
            Get
                ' Returned as a Double. ChainDisc is a string and is not consulted.
                Return Me.GetPropertyValue("DiscPct")
            End Get
            Set(ByVal value As Double)
                ' No range is enforced on the percentage by this setter.
                Me.SetPropertyValue("DiscPct", value)
            End Set
        End Property
        ''' <summary>
        ''' DiscSub at 90 follows DiscPct at 89 because "discp" sorts before "discs".
        ''' </summary>
        <DataBinding(PropertyIndex:=90, StringSize:=24)> _
        Public Property DiscSub() As String
            Get
                ' The 24-character discount subaccount is returned as stored.
                Return Me.GetPropertyValue("DiscSub")
            End Get
            Set(ByVal value As String)
                ' Written under "DiscSub" only.
                Me.SetPropertyValue("DiscSub", value)
            End Set
        End Property
        ''' <summary>
        ''' Div at 91 follows DiscSub at 90 because "dis" sorts before "div".
        ''' </summary>
        <DataBinding(PropertyIndex:=91, StringSize:=30)> _
        Public Property Div() As String
            Get
                ' Returned as a String under its own key.
                Return Me.GetPropertyValue("Div")
            End Get
            Set(ByVal value As String)
                ' Division is stored separately from Dept.
                Me.SetPropertyValue("Div", value)
            End Set
        End Property
        ''' <summary>
        ''' DropShip at 92 follows Div at 91 because "di" sorts before "dr".
        ''' </summary>
        <DataBinding(PropertyIndex:=92)> _
        Public Property DropShip() As Int16
            Get
                ' Int16 flag returned as stored.
                Return Me.GetPropertyValue("DropShip")
            End Get
            Set(ByVal value As Int16)
                ' Setting DropShip does not change ShipVendID or ShipVendAddrID.
                Me.SetPropertyValue("DropShip", value)
            End Set
        End Property
        ''' <summary>
        ''' EDI810 at 93 follows DropShip at 92 because "dr" sorts before "ed".
        ''' </summary>
        <DataBinding(PropertyIndex:=93)> _
        Public Property EDI810() As Int16
            Get
                ' Returned as Int16 from "EDI810".
                Return Me.GetPropertyValue("EDI810")
            End Get
            Set(ByVal value As Int16)
                ' Written independently of EDIInvcProcNbr.
                Me.SetPropertyValue("EDI810", value)
            End Set
        End Property
        ''' <summary>
        ''' EDI856 at 94 follows EDI810 because "1" sorts before "5".
        ''' </summary>
        <DataBinding(PropertyIndex:=94)> _
        Public Property EDI856() As Int16
            Get
                ' Returned as Int16 from "EDI856".
                Return Me.GetPropertyValue("EDI856")
            End Get
            Set(ByVal value As Int16)
                ' Written independently of EDIASNProcNbr.
                Me.SetPropertyValue("EDI856", value)
            End Set
        End Property
        ''' <summary>
        ''' EDIASNProcNbr at 95 follows EDI856 because digits sort before letters in these names.
        ''' </summary>
        <DataBinding(PropertyIndex:=95, StringSize:=10)> _
        Public Property EDIASNProcNbr() As String
            Get
                ' The 10-character process number is read from its own key.
                Return Me.GetPropertyValue("EDIASNProcNbr")
            End Get
            Set(ByVal value As String)
                ' Stored under "EDIASNProcNbr" alone.
                Me.SetPropertyValue("EDIASNProcNbr", value)
            End Set
        End Property
        ''' <summary>
        ''' EDIInvcProcNbr at 96 follows EDIASNProcNbr at 95 because "edia" sorts before "edii".
        ''' </summary>
        <DataBinding(PropertyIndex:=96, StringSize:=10)> _
        Public Property EDIInvcProcNbr() As String
            Get
                ' Returned as text, separate from InvcNbr.
                Return Me.GetPropertyValue("EDIInvcProcNbr")
            End Get
            Set(ByVal value As String)
                ' Writing this does not change InvcNbr.
                Me.SetPropertyValue("EDIInvcProcNbr", value)
            End Set
        End Property
        ''' <summary>
        ''' ETADate at 97 follows EDIInvcProcNbr at 96 because "ed" sorts before "et".
        ''' </summary>
        <DataBinding(PropertyIndex:=97)> _
        Public Property ETADate() As Integer
            Get
                ' Integer date from its own key. It is not derived from ShipDatePlan or
                ' TransitTime.
                Return Me.GetPropertyValue("ETADate")
            End Get
            Set(ByVal value As Integer)
                ' The setter stores the date without comparing it with any other date.
                Me.SetPropertyValue("ETADate", value)
            End Set
        End Property
        ''' <summary>
        ''' FOBID at 98 begins the F names. It is 15 wide.
        ''' </summary>
        <DataBinding(PropertyIndex:=98, StringSize:=15)> _
        Public Property FOBID() As String
            Get
                ' Returned as text from "FOBID".
                Return Me.GetPropertyValue("FOBID")
            End Get
            Set(ByVal value As String)
                ' Stored as given.
                Me.SetPropertyValue("FOBID", value)
            End Set
        End Property
        ''' <summary>
        ''' FrtAcct at 99 follows FOBID at 98 because "fo" sorts before "fr".
        ''' </summary>
        <DataBinding(PropertyIndex:=99, StringSize:=10)> _
        Public Property FrtAcct() As String
            Get
                ' The freight account is read apart from FrtSub.
                Return Me.GetPropertyValue("FrtAcct")
            End Get
            Set(ByVal value As String)
                ' Writing the account leaves FrtSub as it was.
                Me.SetPropertyValue("FrtAcct", value)
            End Set
        End Property
        ''' <summary>
        ''' FrtCollect at 100 follows FrtAcct at 99 because "frta" sorts before "frtc".
        ''' </summary>
        <DataBinding(PropertyIndex:=100)> _
        Public Property FrtCollect() As Int16
            Get
                ' Int16 flag returned from its own key.
                Return Me.GetPropertyValue("FrtCollect")
            End Get
            Set(ByVal value As Int16)
                ' Writing it does not change FrtTermsID.
                Me.SetPropertyValue("FrtCollect", value)
            End Set
        End Property
        ''' <summary>
        ''' FrtSub at 101 follows FrtCollect at 100 because "frtc" sorts before "frts".
        ''' </summary>
        <DataBinding(PropertyIndex:=101, StringSize:=24)> _
        Public Property FrtSub() As String
            Get
                ' Returned as a 24-character subaccount string.
                Return Me.GetPropertyValue("FrtSub")
            End Get
            Set(ByVal value As String)
                ' Stored under "FrtSub" only.
                Me.SetPropertyValue("FrtSub", value)
            End Set
        End Property
        ''' <summary>
        ''' FrtTermsID at 102 follows FrtSub at 101 because "frts" sorts before "frtt".
        ''' </summary>
        <DataBinding(PropertyIndex:=102, StringSize:=10)> _
        Public Property FrtTermsID() As String
            Get
                ' Returned as text, 10 wide, from its own key.
                Return Me.GetPropertyValue("FrtTermsID")
            End Get
            Set(ByVal value As String)
                ' The setter writes only this key, so TermsID is not updated.
                Me.SetPropertyValue("FrtTermsID", value)
            End Set
        End Property
        ''' <summary>
        ''' GeoCode and ShipGeoCode are both 10 wide.
        ''' </summary>
        <DataBinding(PropertyIndex:=103, StringSize:=10)> _
        Public Property GeoCode() As String
            Get
                ' Read separately from ShipGeoCode. The two can hold different values.
                Return Me.GetPropertyValue("GeoCode")
            End Get
            Set(ByVal value As String)
                ' Setting GeoCode leaves ShipGeoCode unchanged.
                Me.SetPropertyValue("GeoCode", value)
            End Set
        End Property
        ''' <summary>
        ''' INBatNbr at 104 follows GeoCode at 103 because "g" sorts before "i".
        ''' </summary>
        <DataBinding(PropertyIndex:=104, StringSize:=10)> _
        Public Property INBatNbr() As String
            Get
                ' The batch number is returned as a String under its own key.
                Return Me.GetPropertyValue("INBatNbr")
            End Get
            Set(ByVal value As String)
                ' Stored separately from ARBatNbr.
                Me.SetPropertyValue("INBatNbr", value)
            End Set
        End Property
        ''' <summary>
        ''' InvcDate at 105 follows INBatNbr at 104 because "inb" sorts before "inv".
        ''' </summary>
        <DataBinding(PropertyIndex:=105)> _
        Public Property InvcDate() As Integer
            Get
                ' Integer invoice date from its own key.
                Return Me.GetPropertyValue("InvcDate")
            End Get
            Set(ByVal value As Integer)
                ' Writing the date does not set InvcNbr.
                Me.SetPropertyValue("InvcDate", value)
            End Set
        End Property
        ''' <summary>
        ''' InvcNbr at 106 follows InvcDate at 105 because "invcd" sorts before "invcn".
        ''' </summary>
        <DataBinding(PropertyIndex:=106, StringSize:=15)> _
        Public Property InvcNbr() As String
            Get
                ' Returned as text, 15 wide.
                Return Me.GetPropertyValue("InvcNbr")
            End Get
            Set(ByVal value As String)
                ' The invoice number is stored without any uniqueness check in this class.
                Me.SetPropertyValue("InvcNbr", value)
            End Set
        End Property
        ''' <summary>
        ''' InvcPrint at 107 follows InvcNbr at 106 because "invcn" sorts before "invcp".
        ''' </summary>
        <DataBinding(PropertyIndex:=107)> _
        Public Property InvcPrint() As Int16
            Get
                ' Int16 flag from its own key.
                Return Me.GetPropertyValue("InvcPrint")
            End Get
            Set(ByVal value As Int16)
                ' Written alone, with no effect on the invoice fields.
                Me.SetPropertyValue("InvcPrint", value)
            End Set
        End Property
        ''' <summary>
        ''' LanguageID at 108 begins the L names. It is 4 wide.
        ''' </summary>
        <DataBinding(PropertyIndex:=108, StringSize:=4)> _
        Public Property LanguageID() As String
            Get
                ' Returned as text from "LanguageID".
                Return Me.GetPropertyValue("LanguageID")
            End Get
            Set(ByVal value As String)
                ' Stored as given.
                Me.SetPropertyValue("LanguageID", value)
            End Set
        End Property
        ''' <summary>
        ''' LastAppendDate at 109 follows LanguageID at 108 because "lan" sorts before "las".
        ''' </summary>
        <DataBinding(PropertyIndex:=109)> _
        Public Property LastAppendDate() As Integer
            Get
                ' Integer date returned from its own key. LastAppendTime is read separately.
                Return Me.GetPropertyValue("LastAppendDate")
            End Get
            Set(ByVal value As Integer)
                ' Writing the date does not touch LastAppendTime or OKToAppend.
                Me.SetPropertyValue("LastAppendDate", value)
            End Set
        End Property
        ''' <summary>
        ''' The append date and time are two separate Integers, unlike Crtd_DateTime and
        ''' LUpd_DateTime, which use one field each. The setters are independent, so update both
        ''' when either changes.
        ''' </summary>
        <DataBinding(PropertyIndex:=110)> _
        Public Property LastAppendTime() As Integer
            Get
                ' Returned as an Integer from "LastAppendTime".
                Return Me.GetPropertyValue("LastAppendTime")
            End Get
            Set(ByVal value As Integer)
                ' Stored alone, so the date half keeps its prior value.
                Me.SetPropertyValue("LastAppendTime", value)
            End Set
        End Property
        ''' <summary>
        ''' LineCntr, MiscChrgCntr, PmtCntr, BoxCntr, TotBoxes and TotPallets are all Int16 and
        ''' share the 32767 ceiling.
        ''' </summary>
        <DataBinding(PropertyIndex:=111)> _
        Public Property LineCntr() As Int16
            Get
                ' Example: a counter at 32767 cannot be raised by one and stored here. The Int16
                ' conversion throws before the call.
                Return Me.GetPropertyValue("LineCntr")
            End Get
            Set(ByVal value As Int16)
                ' The setter stores the given count. No increment is done here.
                Me.SetPropertyValue("LineCntr", value)
            End Set
        End Property
        ''' <summary>
        ''' LotSerialHold at 112 follows LineCntr at 111 because "li" sorts before "lo".
        ''' </summary>
        <DataBinding(PropertyIndex:=112)> _
        Public Property LotSerialHold() As Int16
            Get
                ' Int16 flag from its own key.
                Return Me.GetPropertyValue("LotSerialHold")
            End Get
            Set(ByVal value As Int16)
                ' Written independently of AdminHold and CreditHold.
                Me.SetPropertyValue("LotSerialHold", value)
            End Set
        End Property
        ''' <summary>
        ''' LUpd_DateTime at 113 follows LotSerialHold at 112 because "lo" sorts before "lu".
        ''' </summary>
        <DataBinding(PropertyIndex:=113)> _
        Public Property LUpd_DateTime() As Integer
            Get
                ' Integer timestamp from its own key.
                Return Me.GetPropertyValue("LUpd_DateTime")
            End Get
            Set(ByVal value As Integer)
                ' The setter does not stamp the time itself. The caller supplies it.
                Me.SetPropertyValue("LUpd_DateTime", value)
            End Set
        End Property
        ''' <summary>
        ''' LUpd_Prog at 114 follows LUpd_DateTime at 113 because "lupd_d" sorts before "lupd_p".
        ''' </summary>
        <DataBinding(PropertyIndex:=114, StringSize:=8)> _
        Public Property LUpd_Prog() As String
            Get
                ' Returned as text, 8 wide.
                Return Me.GetPropertyValue("LUpd_Prog")
            End Get
            Set(ByVal value As String)
                ' Stored separately from Crtd_Prog.
                Me.SetPropertyValue("LUpd_Prog", value)
            End Set
        End Property
        ''' <summary>
        ''' LUpd_User at 115 follows LUpd_Prog at 114 because "lupd_p" sorts before "lupd_u".
        ''' </summary>
        <DataBinding(PropertyIndex:=115, StringSize:=10)> _
        Public Property LUpd_User() As String
            Get
                ' Returned as text, 10 wide.
                Return Me.GetPropertyValue("LUpd_User")
            End Get
            Set(ByVal value As String)
                ' Stored under "LUpd_User" only.
                Me.SetPropertyValue("LUpd_User", value)
            End Set
        End Property
        ''' <summary>
        ''' MarkFor at 116 begins the M names.
        ''' </summary>
        <DataBinding(PropertyIndex:=116)> _
        Public Property MarkFor() As Int16
            Get
                ' Int16 flag from its own key.
                Return Me.GetPropertyValue("MarkFor")
            End Get
            Set(ByVal value As Int16)
                ' Stored as given.
                Me.SetPropertyValue("MarkFor", value)
            End Set
        End Property
        ''' <summary>
        ''' MiscChrgCntr at 117 follows MarkFor at 116 because "ma" sorts before "mi".
        ''' </summary>
        <DataBinding(PropertyIndex:=117)> _
        Public Property MiscChrgCntr() As Int16
            Get
                ' Int16 counter, read apart from TotMisc and CuryTotMisc.
                Return Me.GetPropertyValue("MiscChrgCntr")
            End Get
            Set(ByVal value As Int16)
                ' Writing the counter does not change the misc totals.
                Me.SetPropertyValue("MiscChrgCntr", value)
            End Set
        End Property
        ''' <summary>
        ''' NextFunctionClass at 118 begins the N names. It is 4 wide.
        ''' </summary>
        <DataBinding(PropertyIndex:=118, StringSize:=4)> _
        Public Property NextFunctionClass() As String
            Get
                ' Returned as text from its own key.
                Return Me.GetPropertyValue("NextFunctionClass")
            End Get
            Set(ByVal value As String)
                ' Stored separately from NextFunctionID.
                Me.SetPropertyValue("NextFunctionClass", value)
            End Set
        End Property
        ''' <summary>
        ''' NextFunctionID at 119 follows NextFunctionClass at 118 because "nextfunctionc" sorts
        ''' before "nextfunctioni".
        ''' </summary>
        <DataBinding(PropertyIndex:=119, StringSize:=8)> _
        Public Property NextFunctionID() As String
            Get
                ' Returned as text, 8 wide.
                Return Me.GetPropertyValue("NextFunctionID")
            End Get
            Set(ByVal value As String)
                ' Written alone. NextFunctionClass keeps its value.
                Me.SetPropertyValue("NextFunctionID", value)
            End Set
        End Property
        ''' <summary>
        ''' NoteID at 120 follows NextFunctionID at 119 because "ne" sorts before "no".
        ''' </summary>
        <DataBinding(PropertyIndex:=120)> _
        Public Property NoteID() As Integer
            Get
                ' Integer note reference, separate from CertNoteID.
                Return Me.GetPropertyValue("NoteID")
            End Get
            Set(ByVal value As Integer)
                ' Stored under "NoteID" only.
                Me.SetPropertyValue("NoteID", value)
            End Set
        End Property
        ''' <summary>
        ''' OKToAppend at 121 follows NoteID at 120 because "n" sorts before "o".
        ''' </summary>
        <DataBinding(PropertyIndex:=121)> _
        Public Property OKToAppend() As Int16
            Get
                ' Int16 flag from its own key.
                Return Me.GetPropertyValue("OKToAppend")
            End Get
            Set(ByVal value As Int16)
                ' Setting the flag does not change LastAppendDate or LastAppendTime.
                Me.SetPropertyValue("OKToAppend", value)
            End Set
        End Property
        ''' <summary>
        ''' OrdDate at 122 follows OKToAppend at 121 because "ok" sorts before "or".
        ''' </summary>
        <DataBinding(PropertyIndex:=122)> _
        Public Property OrdDate() As Integer
            Get
                ' Integer date from its own key.
                Return Me.GetPropertyValue("OrdDate")
            End Get
            Set(ByVal value As Integer)
                ' Stored apart from the ship and pick dates.
                Me.SetPropertyValue("OrdDate", value)
            End Set
        End Property
        ''' <summary>
        ''' OrdNbr at 123 follows OrdDate at 122 because "ordd" sorts before "ordn".
        ''' </summary>
        <DataBinding(PropertyIndex:=123, StringSize:=15)> _
        Public Property OrdNbr() As String
            Get
                ' Returned as text, 15 wide.
                Return Me.GetPropertyValue("OrdNbr")
            End Get
            Set(ByVal value As String)
                ' Written independently of BlktOrdNbr and CustOrdNbr.
                Me.SetPropertyValue("OrdNbr", value)
            End Set
        End Property
        ''' <summary>
        ''' OverridePerPost at 124 follows OrdNbr at 123 because "or" sorts before "ov".
        ''' </summary>
        <DataBinding(PropertyIndex:=124)> _
        Public Property OverridePerPost() As Int16
            Get
                ' Int16 flag from its own key.
                Return Me.GetPropertyValue("OverridePerPost")
            End Get
            Set(ByVal value As Int16)
                ' Writing it does not change PerPost.
                Me.SetPropertyValue("OverridePerPost", value)
            End Set
        End Property
        ''' <summary>
        ''' PackDate at 125 begins the P names.
        ''' </summary>
        <DataBinding(PropertyIndex:=125)> _
        Public Property PackDate() As Integer
            Get
                ' Integer date from its own key.
                Return Me.GetPropertyValue("PackDate")
            End Get
            Set(ByVal value As Integer)
                ' Stored as given.
                Me.SetPropertyValue("PackDate", value)
            End Set
        End Property
        ''' <summary>
        ''' PerClosed at 126 follows PackDate at 125 because "pa" sorts before "pe".
        ''' </summary>
        <DataBinding(PropertyIndex:=126, StringSize:=6)> _
        Public Property PerClosed() As String
            Get
                ' Returned as 6-character text.
                Return Me.GetPropertyValue("PerClosed")
            End Get
            Set(ByVal value As String)
                ' Stored apart from PerPost.
                Me.SetPropertyValue("PerClosed", value)
            End Set
        End Property
        ''' <summary>
        ''' PerPost at 127 follows PerClosed at 126 because "perc" sorts before "perp".
        ''' </summary>
        <DataBinding(PropertyIndex:=127, StringSize:=6)> _
        Public Property PerPost() As String
            Get
                ' Returned from its own key. OverridePerPost is not consulted.
                Return Me.GetPropertyValue("PerPost")
            End Get
            Set(ByVal value As String)
                ' The period is written as given, with no check against PerClosed.
                Me.SetPropertyValue("PerPost", value)
            End Set
        End Property
        ''' <summary>
        ''' PickDate at 128 follows PerPost at 127 because "pe" sorts before "pi".
        ''' </summary>
        <DataBinding(PropertyIndex:=128)> _
        Public Property PickDate() As Integer
            Get
                ' Integer date from its own key.
                Return Me.GetPropertyValue("PickDate")
            End Get
            Set(ByVal value As Integer)
                ' Stored alone.
                Me.SetPropertyValue("PickDate", value)
            End Set
        End Property
        ''' <summary>
        ''' PmtCntr at 129 follows PickDate at 128 because "pi" sorts before "pm".
        ''' </summary>
        <DataBinding(PropertyIndex:=129)> _
        Public Property PmtCntr() As Int16
            Get
                ' Int16 counter from its own key.
                Return Me.GetPropertyValue("PmtCntr")
            End Get
            Set(ByVal value As Int16)
                ' Written without changing TotPmt.
                Me.SetPropertyValue("PmtCntr", value)
            End Set
        End Property
        ''' <summary>
        ''' The Int16 flag and the amounts in PremFrtAmt and CuryPremFrtAmt are stored separately.
        ''' Clearing the flag leaves the amounts unchanged.
        ''' </summary>
        <DataBinding(PropertyIndex:=130)> _
        Public Property PremFrt() As Int16
            Get
                ' Returned as Int16 from "PremFrt".
                Return Me.GetPropertyValue("PremFrt")
            End Get
            Set(ByVal value As Int16)
                ' Setting the flag leaves both premium freight amounts as they were.
                Me.SetPropertyValue("PremFrt", value)
            End Set
        End Property
        ''' <summary>
        ''' PremFrtAmt at 131 follows PremFrt at 130 because a name that is a prefix of another
        ''' sorts first.
        ''' </summary>
        <DataBinding(PropertyIndex:=131)> _
        Public Property PremFrtAmt() As Double
            Get
                ' Returned as a Double from its own key.
                Return Me.GetPropertyValue("PremFrtAmt")
            End Get
            Set(ByVal value As Double)
                ' Stored separately from CuryPremFrtAmt.
                Me.SetPropertyValue("PremFrtAmt", value)
            End Set
        End Property
        ''' <summary>
        ''' Priority at 132 follows PremFrtAmt at 131 because "pre" sorts before "pri".
        ''' </summary>
        <DataBinding(PropertyIndex:=132)> _
        Public Property Priority() As Int16
            Get
                ' Int16 value returned as stored.
                Return Me.GetPropertyValue("Priority")
            End Get
            Set(ByVal value As Int16)
                ' The setter enforces no range beyond Int16's own.
                Me.SetPropertyValue("Priority", value)
            End Set
        End Property
        ''' <summary>
        ''' ProjectID is 16 wide, the only field of that width in the class.
        ''' </summary>
        <DataBinding(PropertyIndex:=133, StringSize:=16)> _
        Public Property ProjectID() As String
            Get
                ' Returned as text from "ProjectID".
                Return Me.GetPropertyValue("ProjectID")
            End Get
            Set(ByVal value As String)
                ' Writing ProjectID does not set BillThruProject.
                Me.SetPropertyValue("ProjectID", value)
            End Set
        End Property
        ''' <summary>
        ''' RelDate at 134 begins the R names.
        ''' </summary>
        <DataBinding(PropertyIndex:=134)> _
        Public Property RelDate() As Integer
            Get
                ' Integer date from its own key.
                Return Me.GetPropertyValue("RelDate")
            End Get
            Set(ByVal value As Integer)
                ' Stored as given.
                Me.SetPropertyValue("RelDate", value)
            End Set
        End Property
        ''' <summary>
        ''' ReleaseValue at 135 follows RelDate at 134 because "reld" sorts before "rele".
        ''' </summary>
        <DataBinding(PropertyIndex:=135)> _
        Public Property ReleaseValue() As Double
            Get
                ' Returned as a Double from its own key.
                Return Me.GetPropertyValue("ReleaseValue")
            End Get
            Set(ByVal value As Double)
                ' Stored without rounding.
                Me.SetPropertyValue("ReleaseValue", value)
            End Set
        End Property
        ''' <summary>
        ''' RequireStepAssy at 136 follows ReleaseValue at 135 because "rel" sorts before "req".
        ''' </summary>
        <DataBinding(PropertyIndex:=136)> _
        Public Property RequireStepAssy() As Int16
            Get
                ' Int16 flag from its own key.
                Return Me.GetPropertyValue("RequireStepAssy")
            End Get
            Set(ByVal value As Int16)
                ' Written apart from RequireStepInsp.
                Me.SetPropertyValue("RequireStepAssy", value)
            End Set
        End Property
        ''' <summary>
        ''' RequireStepInsp at 137 follows RequireStepAssy at 136 because "requirestepa" sorts
        ''' before "requirestepi".
        ''' </summary>
        <DataBinding(PropertyIndex:=137)> _
        Public Property RequireStepInsp() As Int16
            Get
                ' Int16 flag from its own key.
                Return Me.GetPropertyValue("RequireStepInsp")
            End Get
            Set(ByVal value As Int16)
                ' Stored alone.
                Me.SetPropertyValue("RequireStepInsp", value)
            End Set
        End Property
        ''' <summary>
        ''' The S4Future suffix does not give the type. 01 and 02 are 30-character strings, 03 to 06
        ''' Double, 07 to 10 Integer, and 11 and 12 10-character strings.
        ''' </summary>
        <DataBinding(PropertyIndex:=138, StringSize:=30)> _
        Public Property S4Future01() As String
            Get
                ' S4Future01 at 138 follows RequireStepInsp at 137 because "r" sorts before "s".
                Return Me.GetPropertyValue("S4Future01")
            End Get
            Set(ByVal value As String)
                ' Stored as a 30-character string.
                Me.SetPropertyValue("S4Future01", value)
            End Set
        End Property
        ''' <summary>
        ''' S4Future02 at index 139 follows S4Future01 at 138.
        ''' </summary>
        <DataBinding(PropertyIndex:=139, StringSize:=30)> _
        Public Property S4Future02() As String
            Get
                ' Returned as text from its own key.
                Return Me.GetPropertyValue("S4Future02")
            End Get
            Set(ByVal value As String)
                ' Stored as given.
                Me.SetPropertyValue("S4Future02", value)
            End Set
        End Property
        ''' <summary>
        ''' S4Future03 at 140 is the first Double in the S4Future group.
        ''' </summary>
        <DataBinding(PropertyIndex:=140)> _
        Public Property S4Future03() As Double
            Get
                ' Returned as a Double from its own key.
                Return Me.GetPropertyValue("S4Future03")
            End Get
            Set(ByVal value As Double)
                ' Stored without rounding.
                Me.SetPropertyValue("S4Future03", value)
            End Set
        End Property
        ''' <summary>
        ''' S4Future04 at 141 is a Double, like 03.
        ''' </summary>
        <DataBinding(PropertyIndex:=141)> _
        Public Property S4Future04() As Double
            Get
                ' Returned as a Double.
                Return Me.GetPropertyValue("S4Future04")
            End Get
            Set(ByVal value As Double)
                ' Stored under "S4Future04".
                Me.SetPropertyValue("S4Future04", value)
            End Set
        End Property
        ''' <summary>
        ''' S4Future05 at 142 is a Double.
        ''' </summary>
        <DataBinding(PropertyIndex:=142)> _
        Public Property S4Future05() As Double
            Get
                ' Returned as a Double.
                Return Me.GetPropertyValue("S4Future05")
            End Get
            Set(ByVal value As Double)
                ' Stored as given.
                Me.SetPropertyValue("S4Future05", value)
            End Set
        End Property
        ''' <summary>
        ''' S4Future06 at 143 is the last Double in the group.
        ''' </summary>
        <DataBinding(PropertyIndex:=143)> _
        Public Property S4Future06() As Double
            Get
                ' Returned as a Double.
                Return Me.GetPropertyValue("S4Future06")
            End Get
            Set(ByVal value As Double)
                ' Stored under its own key.
                Me.SetPropertyValue("S4Future06", value)
            End Set
        End Property
        ''' <summary>
        ''' S4Future07 at 144 is the first Integer in the S4Future group.
        ''' </summary>
        <DataBinding(PropertyIndex:=144)> _
        Public Property S4Future07() As Integer
            Get
                ' Returned as an Integer.
                Return Me.GetPropertyValue("S4Future07")
            End Get
            Set(ByVal value As Integer)
                ' Stored as given.
                Me.SetPropertyValue("S4Future07", value)
            End Set
        End Property
        ''' <summary>
        ''' S4Future08 at 145 is an Integer.
        ''' </summary>
        <DataBinding(PropertyIndex:=145)> _
        Public Property S4Future08() As Integer
            Get
                ' Returned as an Integer.
                Return Me.GetPropertyValue("S4Future08")
            End Get
            Set(ByVal value As Integer)
                ' Stored under its own key.
                Me.SetPropertyValue("S4Future08", value)
            End Set
        End Property
        ''' <summary>
        ''' S4Future09 at 146 is an Integer.
        ''' </summary>
        <DataBinding(PropertyIndex:=146)> _
        Public Property S4Future09() As Integer
            Get
                ' Returned as an Integer.
                Return Me.GetPropertyValue("S4Future09")
            End Get
            Set(ByVal value As Integer)
                ' Stored as given.
                Me.SetPropertyValue("S4Future09", value)
            End Set
        End Property
        ''' <summary>
        ''' S4Future10 at 147 follows S4Future09 because the numbers are zero-padded, so string
        ''' order matches numeric order.
        ''' </summary>
        <DataBinding(PropertyIndex:=147)> _
        Public Property S4Future10() As Integer
            Get
                ' Returned as an Integer.
                Return Me.GetPropertyValue("S4Future10")
            End Get
            Set(ByVal value As Integer)
                ' Stored under "S4Future10".
                Me.SetPropertyValue("S4Future10", value)
            End Set
        End Property
        ''' <summary>
        ''' S4Future11 at 148 is a 10-character string.
        ''' </summary>
        <DataBinding(PropertyIndex:=148, StringSize:=10)> _
        Public Property S4Future11() As String
            Get
                ' Returned as text.
                Return Me.GetPropertyValue("S4Future11")
            End Get
            Set(ByVal value As String)
                ' Stored as given.
                Me.SetPropertyValue("S4Future11", value)
            End Set
        End Property
        ''' <summary>
        ''' S4Future12 at 149 is the last of the group.
        ''' </summary>
        <DataBinding(PropertyIndex:=149, StringSize:=10)> _
        Public Property S4Future12() As String
            Get
                ' Returned as text.
                Return Me.GetPropertyValue("S4Future12")
            End Get
            Set(ByVal value As String)
                ' Stored under its own key.
                Me.SetPropertyValue("S4Future12", value)
            End Set
        End Property
        ''' <summary>
        ''' SellingSiteID, ShipSiteID and SiteID are all 10 wide, so site values copy between them.
        ''' </summary>
        <DataBinding(PropertyIndex:=150, StringSize:=10)> _
        Public Property SellingSiteID() As String
            Get
                ' SellingSiteID at 150 follows S4Future12 at 149 because the digit "4" sorts
                ' before the letter "e".
                Return Me.GetPropertyValue("SellingSiteID")
            End Get
            Set(ByVal value As String)
                ' Stored alone. Neither ShipSiteID nor SiteID changes.
                Me.SetPropertyValue("SellingSiteID", value)
            End Set
        End Property
        ''' <summary>
        ''' ShipAddr1 at 151 follows SellingSiteID at 150 because "se" sorts before "sh".
        ''' </summary>
        <DataBinding(PropertyIndex:=151, StringSize:=60)> _
        Public Property ShipAddr1() As String
            Get
                ' The first shipping line is read from its own key.
                Return Me.GetPropertyValue("ShipAddr1")
            End Get
            Set(ByVal value As String)
                ' Stored apart from BillAddr1.
                Me.SetPropertyValue("ShipAddr1", value)
            End Set
        End Property
        ''' <summary>
        ''' ShipAddr2 at 152 follows ShipAddr1 at 151.
        ''' </summary>
        <DataBinding(PropertyIndex:=152, StringSize:=60)> _
        Public Property ShipAddr2() As String
            Get
                ' Returned as the second shipping line.
                Return Me.GetPropertyValue("ShipAddr2")
            End Get
            Set(ByVal value As String)
                ' Stored under "ShipAddr2" only.
                Me.SetPropertyValue("ShipAddr2", value)
            End Set
        End Property
        ''' <summary>
        ''' ShipAddrID at 153 follows ShipAddr2 at 152 because "2" sorts before "i".
        ''' </summary>
        <DataBinding(PropertyIndex:=153, StringSize:=10)> _
        Public Property ShipAddrID() As String
            Get
                ' Returned as text, 10 wide.
                Return Me.GetPropertyValue("ShipAddrID")
            End Get
            Set(ByVal value As String)
                ' Writing the ID does not fill the ShipAddr lines.
                Me.SetPropertyValue("ShipAddrID", value)
            End Set
        End Property
        ''' <summary>
        ''' ShipAddrSpecial at 154 follows ShipAddrID at 153 because "shipaddri" sorts before
        ''' "shipaddrs".
        ''' </summary>
        <DataBinding(PropertyIndex:=154)> _
        Public Property ShipAddrSpecial() As Int16
            Get
                ' Int16 flag from its own key.
                Return Me.GetPropertyValue("ShipAddrSpecial")
            End Get
            Set(ByVal value As Int16)
                ' Stored apart from BillAddrSpecial.
                Me.SetPropertyValue("ShipAddrSpecial", value)
            End Set
        End Property
        ''' <summary>
        ''' ShipAttn at 155 follows ShipAddrSpecial at 154 because "shipad" sorts before "shipat".
        ''' </summary>
        <DataBinding(PropertyIndex:=155, StringSize:=30)> _
        Public Property ShipAttn() As String
            Get
                ' Returned as text from its own key.
                Return Me.GetPropertyValue("ShipAttn")
            End Get
            Set(ByVal value As String)
                ' Stored as given.
                Me.SetPropertyValue("ShipAttn", value)
            End Set
        End Property
        ''' <summary>
        ''' ShipCity at 156 follows ShipAttn at 155 because "shipa" sorts before "shipc".
        ''' </summary>
        <DataBinding(PropertyIndex:=156, StringSize:=30)> _
        Public Property ShipCity() As String
            Get
                ' Returned as text, 30 wide.
                Return Me.GetPropertyValue("ShipCity")
            End Get
            Set(ByVal value As String)
                ' Stored alone.
                Me.SetPropertyValue("ShipCity", value)
            End Set
        End Property
        ''' <summary>
        ''' ShipCmplt at 157 follows ShipCity at 156 because "shipci" sorts before "shipcm".
        ''' </summary>
        <DataBinding(PropertyIndex:=157)> _
        Public Property ShipCmplt() As Int16
            Get
                ' Int16 flag from its own key.
                Return Me.GetPropertyValue("ShipCmplt")
            End Get
            Set(ByVal value As Int16)
                ' Written independently of ShippingConfirmed.
                Me.SetPropertyValue("ShipCmplt", value)
            End Set
        End Property
        ''' <summary>
        ''' ShipCountry at 158 follows ShipCmplt at 157 because "shipcm" sorts before "shipco".
        ''' </summary>
        <DataBinding(PropertyIndex:=158, StringSize:=3)> _
        Public Property ShipCountry() As String
            Get
                ' Returned as 3-character text.
                Return Me.GetPropertyValue("ShipCountry")
            End Get
            Set(ByVal value As String)
                ' Stored apart from BillCountry.
                Me.SetPropertyValue("ShipCountry", value)
            End Set
        End Property
        ''' <summary>
        ''' ShipCustID at 159 follows ShipCountry at 158 because "shipco" sorts before "shipcu".
        ''' </summary>
        <DataBinding(PropertyIndex:=159, StringSize:=15)> _
        Public Property ShipCustID() As String
            Get
                ' Returned from its own key, not from CustID.
                Return Me.GetPropertyValue("ShipCustID")
            End Get
            Set(ByVal value As String)
                ' Stored alone.
                Me.SetPropertyValue("ShipCustID", value)
            End Set
        End Property
        ''' <summary>
        ''' ShipDateAct at 160 follows ShipCustID at 159 because "shipc" sorts before "shipd".
        ''' </summary>
        <DataBinding(PropertyIndex:=160)> _
        Public Property ShipDateAct() As Integer
            Get
                ' Integer date from its own key.
                Return Me.GetPropertyValue("ShipDateAct")
            End Get
            Set(ByVal value As Integer)
                ' Written apart from ShipDatePlan.
                Me.SetPropertyValue("ShipDateAct", value)
            End Set
        End Property
        ''' <summary>
        ''' ShipDatePlan at 161 follows ShipDateAct at 160 because "shipdatea" sorts before
        ''' "shipdatep".
        ''' </summary>
        <DataBinding(PropertyIndex:=161)> _
        Public Property ShipDatePlan() As Integer
            Get
                ' Integer date from its own key.
                Return Me.GetPropertyValue("ShipDatePlan")
            End Get
            Set(ByVal value As Integer)
                ' Stored as given.
                Me.SetPropertyValue("ShipDatePlan", value)
            End Set
        End Property
        ''' <summary>
        ''' ShipGeoCode at 162 follows ShipDatePlan at 161 because "shipd" sorts before "shipg".
        ''' </summary>
        <DataBinding(PropertyIndex:=162, StringSize:=10)> _
        Public Property ShipGeoCode() As String
            Get
                ' Returned as text, 10 wide.
                Return Me.GetPropertyValue("ShipGeoCode")
            End Get
            Set(ByVal value As String)
                ' Stored apart from GeoCode.
                Me.SetPropertyValue("ShipGeoCode", value)
            End Set
        End Property
        ''' <summary>
        ''' ShipName at 163 follows ShipGeoCode at 162 because "shipg" sorts before "shipn".
        ''' </summary>
        <DataBinding(PropertyIndex:=163, StringSize:=60)> _
        Public Property ShipName() As String
            Get
                ' Returned as text, 60 wide.
                Return Me.GetPropertyValue("ShipName")
            End Get
            Set(ByVal value As String)
                ' Stored alone.
                Me.SetPropertyValue("ShipName", value)
            End Set
        End Property
        ''' <summary>
        ''' ShipperID at 164 follows ShipName at 163 because "shipn" sorts before "shipp".
        ''' </summary>
        <DataBinding(PropertyIndex:=164, StringSize:=15)> _
        Public Property ShipperID() As String
            Get
                ' Returned as text, 15 wide.
                Return Me.GetPropertyValue("ShipperID")
            End Get
            Set(ByVal value As String)
                ' Stored under "ShipperID" only.
                Me.SetPropertyValue("ShipperID", value)
            End Set
        End Property
        ''' <summary>
        ''' ShipPhone at 165 follows ShipperID at 164 because "shippe" sorts before "shipph".
        ''' </summary>
        <DataBinding(PropertyIndex:=165, StringSize:=30)> _
        Public Property ShipPhone() As String
            Get
                ' Returned as text from its own key.
                Return Me.GetPropertyValue("ShipPhone")
            End Get
            Set(ByVal value As String)
                ' Stored as given.
                Me.SetPropertyValue("ShipPhone", value)
            End Set
        End Property
        ''' <summary>
        ''' ShippingConfirmed at 166 follows ShipPhone at 165 because "shipph" sorts before
        ''' "shippi".
        ''' </summary>
        <DataBinding(PropertyIndex:=166)> _
        Public Property ShippingConfirmed() As Int16
            Get
                ' Int16 flag from its own key.
                Return Me.GetPropertyValue("ShippingConfirmed")
            End Get
            Set(ByVal value As Int16)
                ' Stored apart from ShippingManifested.
                Me.SetPropertyValue("ShippingConfirmed", value)
            End Set
        End Property
        ''' <summary>
        ''' ShippingManifested at 167 follows ShippingConfirmed at 166 because "shippingc" sorts
        ''' before "shippingm".
        ''' </summary>
        <DataBinding(PropertyIndex:=167)> _
        Public Property ShippingManifested() As Int16
            Get
                ' Int16 flag from its own key.
                Return Me.GetPropertyValue("ShippingManifested")
            End Get
            Set(ByVal value As Int16)
                ' Stored alone.
                Me.SetPropertyValue("ShippingManifested", value)
            End Set
        End Property
        ''' <summary>
        ''' ShipRegisterID at 168 follows ShippingManifested at 167 because "shipp" sorts before
        ''' "shipr".
        ''' </summary>
        <DataBinding(PropertyIndex:=168, StringSize:=10)> _
        Public Property ShipRegisterID() As String
            Get
                ' Returned as text, 10 wide.
                Return Me.GetPropertyValue("ShipRegisterID")
            End Get
            Set(ByVal value As String)
                ' Stored apart from AccrShipRegisterID.
                Me.SetPropertyValue("ShipRegisterID", value)
            End Set
        End Property
        ''' <summary>
        ''' ShipSiteID at 169 follows ShipRegisterID at 168 because "shipr" sorts before "ships".
        ''' </summary>
        <DataBinding(PropertyIndex:=169, StringSize:=10)> _
        Public Property ShipSiteID() As String
            Get
                ' Returned from its own key.
                Return Me.GetPropertyValue("ShipSiteID")
            End Get
            Set(ByVal value As String)
                ' Stored alone.
                Me.SetPropertyValue("ShipSiteID", value)
            End Set
        End Property
        ''' <summary>
        ''' ShipState at 170 follows ShipSiteID at 169 because "shipsi" sorts before "shipst".
        ''' </summary>
        <DataBinding(PropertyIndex:=170, StringSize:=3)> _
        Public Property ShipState() As String
            Get
                ' Returned as 3-character text.
                Return Me.GetPropertyValue("ShipState")
            End Get
            Set(ByVal value As String)
                ' Stored as given.
                Me.SetPropertyValue("ShipState", value)
            End Set
        End Property
        ''' <summary>
        ''' ShiptoID at 171 follows ShipState at 170 because "ships" sorts before "shipt".
        ''' </summary>
        <DataBinding(PropertyIndex:=171, StringSize:=10)> _
        Public Property ShiptoID() As String
            Get
                ' Returned as text, 10 wide.
                Return Me.GetPropertyValue("ShiptoID")
            End Get
            Set(ByVal value As String)
                ' Stored apart from ShiptoType.
                Me.SetPropertyValue("ShiptoID", value)
            End Set
        End Property
        ''' <summary>
        ''' ShiptoType at 172 follows ShiptoID at 171 because "shiptoi" sorts before "shiptot".
        ''' </summary>
        <DataBinding(PropertyIndex:=172, StringSize:=1)> _
        Public Property ShiptoType() As String
            Get
                ' Returned as a one-character String.
                Return Me.GetPropertyValue("ShiptoType")
            End Get
            Set(ByVal value As String)
                ' Stored as given.
                Me.SetPropertyValue("ShiptoType", value)
            End Set
        End Property
        ''' <summary>
        ''' ShipVendAddrID at 173 follows ShiptoType at 172 because "shipt" sorts before "shipv".
        ''' </summary>
        <DataBinding(PropertyIndex:=173, StringSize:=10)> _
        Public Property ShipVendAddrID() As String
            Get
                ' Returned as text, 10 wide.
                Return Me.GetPropertyValue("ShipVendAddrID")
            End Get
            Set(ByVal value As String)
                ' Stored apart from ShipVendID.
                Me.SetPropertyValue("ShipVendAddrID", value)
            End Set
        End Property
        ''' <summary>
        ''' ShipVendID at 174 follows ShipVendAddrID at 173 because "shipvenda" sorts before
        ''' "shipvendi".
        ''' </summary>
        <DataBinding(PropertyIndex:=174, StringSize:=15)> _
        Public Property ShipVendID() As String
            Get
                ' Returned as text, 15 wide.
                Return Me.GetPropertyValue("ShipVendID")
            End Get
            Set(ByVal value As String)
                ' Stored alone.
                Me.SetPropertyValue("ShipVendID", value)
            End Set
        End Property
        ''' <summary>
        ''' ShipViaID at 175 follows ShipVendID at 174 because "shipve" sorts before "shipvi".
        ''' </summary>
        <DataBinding(PropertyIndex:=175, StringSize:=15)> _
        Public Property ShipViaID() As String
            Get
                ' Returned from its own key.
                Return Me.GetPropertyValue("ShipViaID")
            End Get
            Set(ByVal value As String)
                ' Stored as given.
                Me.SetPropertyValue("ShipViaID", value)
            End Set
        End Property
        ''' <summary>
        ''' ShipZip at 176 follows ShipViaID at 175 because "shipv" sorts before "shipz".
        ''' </summary>
        <DataBinding(PropertyIndex:=176, StringSize:=10)> _
        Public Property ShipZip() As String
            Get
                ' Returned as text, so leading zeros are kept.
                Return Me.GetPropertyValue("ShipZip")
            End Get
            Set(ByVal value As String)
                ' Stored apart from BillZip.
                Me.SetPropertyValue("ShipZip", value)
            End Set
        End Property
        ''' <summary>
        ''' SiteID at 177 follows ShipZip at 176 because "sh" sorts before "si".
        ''' </summary>
        <DataBinding(PropertyIndex:=177, StringSize:=10)> _
        Public Property SiteID() As String
            Get
                ' Returned from its own key.
                Return Me.GetPropertyValue("SiteID")
            End Get
            Set(ByVal value As String)
                ' Stored alone.
                Me.SetPropertyValue("SiteID", value)
            End Set
        End Property
        ''' <summary>
        ''' SlsperID at 178 follows SiteID at 177 because "si" sorts before "sl".
        ''' </summary>
        <DataBinding(PropertyIndex:=178, StringSize:=10)> _
        Public Property SlsperID() As String
            Get
                ' Returned as text, 10 wide.
                Return Me.GetPropertyValue("SlsperID")
            End Get
            Set(ByVal value As String)
                ' Stored as given.
                Me.SetPropertyValue("SlsperID", value)
            End Set
        End Property
        ''' <summary>
        ''' SOTypeID at 179 follows SlsperID at 178 because "sl" sorts before "so".
        ''' </summary>
        <DataBinding(PropertyIndex:=179, StringSize:=4)> _
        Public Property SOTypeID() As String
            Get
                ' Returned as 4-character text.
                Return Me.GetPropertyValue("SOTypeID")
            End Get
            Set(ByVal value As String)
                ' Stored alone.
                Me.SetPropertyValue("SOTypeID", value)
            End Set
        End Property
        ''' <summary>
        ''' Status at 180 follows SOTypeID at 179 because "so" sorts before "st".
        ''' </summary>
        <DataBinding(PropertyIndex:=180, StringSize:=1)> _
        Public Property Status() As String
            Get
                ' Returned as a one-character String.
                Return Me.GetPropertyValue("Status")
            End Get
            Set(ByVal value As String)
                ' Stored apart from WorkflowStatus.
                Me.SetPropertyValue("Status", value)
            End Set
        End Property
        ''' <summary>
        ''' The four tax slots are numbered from 00, so a loop over them runs 0 to 3. Each is 10
        ''' characters wide.
        ''' </summary>
        <DataBinding(PropertyIndex:=181, StringSize:=10)> _
        Public Property TaxID00() As String
            Get
                ' Returned from "TaxID00".
                Return Me.GetPropertyValue("TaxID00")
            End Get
            Set(ByVal value As String)
                ' Stored alone, with the other three slots unchanged.
                Me.SetPropertyValue("TaxID00", value)
            End Set
        End Property
        ''' <summary>
        ''' TaxID01 at 182.
        ''' </summary>
        <DataBinding(PropertyIndex:=182, StringSize:=10)> _
        Public Property TaxID01() As String
            Get
                ' Returned from its own key.
                Return Me.GetPropertyValue("TaxID01")
            End Get
            Set(ByVal value As String)
                ' Stored as given.
                Me.SetPropertyValue("TaxID01", value)
            End Set
        End Property
        ''' <summary>
        ''' TaxID02 at 183.
        ''' </summary>
        <DataBinding(PropertyIndex:=183, StringSize:=10)> _
        Public Property TaxID02() As String
            Get
                ' Returned from its own key.
                Return Me.GetPropertyValue("TaxID02")
            End Get
            Set(ByVal value As String)
                ' Stored alone.
                Me.SetPropertyValue("TaxID02", value)
            End Set
        End Property
        ''' <summary>
        ''' TaxID03 at 184 is the last tax slot.
        ''' </summary>
        <DataBinding(PropertyIndex:=184, StringSize:=10)> _
        Public Property TaxID03() As String
            Get
                ' Returned from its own key.
                Return Me.GetPropertyValue("TaxID03")
            End Get
            Set(ByVal value As String)
                ' Stored as given.
                Me.SetPropertyValue("TaxID03", value)
            End Set
        End Property
        ''' <summary>
        ''' TermsID is 2 characters wide, while FrtTermsID is 10. A FrtTermsID value longer than two
        ''' characters does not fit here.
        ''' </summary>
        <DataBinding(PropertyIndex:=185, StringSize:=2)> _
        Public Property TermsID() As String
            Get
                ' Returned as 2-character text.
                Return Me.GetPropertyValue("TermsID")
            End Get
            Set(ByVal value As String)
                ' Stored apart from FrtTermsID.
                Me.SetPropertyValue("TermsID", value)
            End Set
        End Property
        ''' <summary>
        ''' TotBoxes at 186 follows TermsID at 185 because "te" sorts before "to".
        ''' </summary>
        <DataBinding(PropertyIndex:=186)> _
        Public Property TotBoxes() As Int16
            Get
                ' Int16 total, read apart from BoxCntr.
                Return Me.GetPropertyValue("TotBoxes")
            End Get
            Set(ByVal value As Int16)
                ' Stored alone.
                Me.SetPropertyValue("TotBoxes", value)
            End Set
        End Property
        ''' <summary>
        ''' TotCommCost at 187 follows TotBoxes at 186 because "totb" sorts before "totc".
        ''' </summary>
        <DataBinding(PropertyIndex:=187)> _
        Public Property TotCommCost() As Double
            Get
                ' Returned as a Double. It has no Cury counterpart in this class.
                Return Me.GetPropertyValue("TotCommCost")
            End Get
            Set(ByVal value As Double)
                ' Stored as given.
                Me.SetPropertyValue("TotCommCost", value)
            End Set
        End Property
        ''' <summary>
        ''' TotCost at 188 follows TotCommCost at 187 because "totcom" sorts before "totcos".
        ''' </summary>
        <DataBinding(PropertyIndex:=188)> _
        Public Property TotCost() As Double
            Get
                ' Returned as a Double. It has no Cury counterpart in this class.
                Return Me.GetPropertyValue("TotCost")
            End Get
            Set(ByVal value As Double)
                ' Stored alone.
                Me.SetPropertyValue("TotCost", value)
            End Set
        End Property
        ''' <summary>
        ''' TotFrtCost at 189 follows TotCost at 188 because "totc" sorts before "totf".
        ''' </summary>
        <DataBinding(PropertyIndex:=189)> _
        Public Property TotFrtCost() As Double
            Get
                ' Returned from its own key.
                Return Me.GetPropertyValue("TotFrtCost")
            End Get
            Set(ByVal value As Double)
                ' Stored apart from CuryTotFrtCost.
                Me.SetPropertyValue("TotFrtCost", value)
            End Set
        End Property
        ''' <summary>
        ''' TotFrtInvc at 190 follows TotFrtCost at 189 because "totfrtc" sorts before "totfrti".
        ''' </summary>
        <DataBinding(PropertyIndex:=190)> _
        Public Property TotFrtInvc() As Double
            Get
                ' Returned as a Double.
                Return Me.GetPropertyValue("TotFrtInvc")
            End Get
            Set(ByVal value As Double)
                ' Stored apart from CuryTotFrtInvc.
                Me.SetPropertyValue("TotFrtInvc", value)
            End Set
        End Property
        ''' <summary>
        ''' TotInvc at 191 follows TotFrtInvc at 190 because "totf" sorts before "toti".
        ''' </summary>
        <DataBinding(PropertyIndex:=191)> _
        Public Property TotInvc() As Double
            Get
                ' Returned as stored, not summed from the parts.
                Return Me.GetPropertyValue("TotInvc")
            End Get
            Set(ByVal value As Double)
                ' Stored apart from CuryTotInvc.
                Me.SetPropertyValue("TotInvc", value)
            End Set
        End Property
        ''' <summary>
        ''' TotLineDisc at 192 follows TotInvc at 191 because "toti" sorts before "totl".
        ''' </summary>
        <DataBinding(PropertyIndex:=192)> _
        Public Property TotLineDisc() As Double
            Get
                ' Returned as a Double.
                Return Me.GetPropertyValue("TotLineDisc")
            End Get
            Set(ByVal value As Double)
                ' Stored alone.
                Me.SetPropertyValue("TotLineDisc", value)
            End Set
        End Property
        ''' <summary>
        ''' TotMerch at 193 follows TotLineDisc at 192 because "totl" sorts before "totm".
        ''' </summary>
        <DataBinding(PropertyIndex:=193)> _
        Public Property TotMerch() As Double
            Get
                ' Returned from its own key.
                Return Me.GetPropertyValue("TotMerch")
            End Get
            Set(ByVal value As Double)
                ' Stored apart from CuryTotMerch.
                Me.SetPropertyValue("TotMerch", value)
            End Set
        End Property
        ''' <summary>
        ''' TotMisc at 194 follows TotMerch at 193 because "totme" sorts before "totmi".
        ''' </summary>
        <DataBinding(PropertyIndex:=194)> _
        Public Property TotMisc() As Double
            Get
                ' Returned as a Double.
                Return Me.GetPropertyValue("TotMisc")
            End Get
            Set(ByVal value As Double)
                ' Stored alone.
                Me.SetPropertyValue("TotMisc", value)
            End Set
        End Property
        ''' <summary>
        ''' TotPallets at 195 follows TotMisc at 194 because "totm" sorts before "totp".
        ''' </summary>
        <DataBinding(PropertyIndex:=195)> _
        Public Property TotPallets() As Int16
            Get
                ' Int16 count from its own key.
                Return Me.GetPropertyValue("TotPallets")
            End Get
            Set(ByVal value As Int16)
                ' Stored as given.
                Me.SetPropertyValue("TotPallets", value)
            End Set
        End Property
        ''' <summary>
        ''' TotPmt at 196 follows TotPallets at 195 because "totpa" sorts before "totpm".
        ''' </summary>
        <DataBinding(PropertyIndex:=196)> _
        Public Property TotPmt() As Double
            Get
                ' Returned as a Double.
                Return Me.GetPropertyValue("TotPmt")
            End Get
            Set(ByVal value As Double)
                ' Stored apart from CuryTotPmt and BalDue.
                Me.SetPropertyValue("TotPmt", value)
            End Set
        End Property
        ''' <summary>
        ''' TotShipWght at 197 follows TotPmt at 196 because "totp" sorts before "tots". It has no
        ''' Cury twin.
        ''' </summary>
        <DataBinding(PropertyIndex:=197)> _
        Public Property TotShipWght() As Double
            Get
                ' Returned as a Double.
                Return Me.GetPropertyValue("TotShipWght")
            End Get
            Set(ByVal value As Double)
                ' Stored alone.
                Me.SetPropertyValue("TotShipWght", value)
            End Set
        End Property
        ''' <summary>
        ''' TotTax at 198 follows TotShipWght at 197 because "tots" sorts before "tott".
        ''' </summary>
        <DataBinding(PropertyIndex:=198)> _
        Public Property TotTax() As Double
            Get
                ' Returned as a Double.
                Return Me.GetPropertyValue("TotTax")
            End Get
            Set(ByVal value As Double)
                ' Stored apart from CuryTotTax.
                Me.SetPropertyValue("TotTax", value)
            End Set
        End Property
        ''' <summary>
        ''' TotTxbl at 199 follows TotTax at 198 because "totta" sorts before "tottx".
        ''' </summary>
        <DataBinding(PropertyIndex:=199)> _
        Public Property TotTxbl() As Double
            Get
                ' Returned from its own key.
                Return Me.GetPropertyValue("TotTxbl")
            End Get
            Set(ByVal value As Double)
                ' Stored alone.
                Me.SetPropertyValue("TotTxbl", value)
            End Set
        End Property
        ''' <summary>
        ''' TrackingNbr at 200 follows TotTxbl at 199 because "to" sorts before "tr".
        ''' </summary>
        <DataBinding(PropertyIndex:=200, StringSize:=25)> _
        Public Property TrackingNbr() As String
            Get
                ' Returned as 25-character text.
                Return Me.GetPropertyValue("TrackingNbr")
            End Get
            Set(ByVal value As String)
                ' Stored as given.
                Me.SetPropertyValue("TrackingNbr", value)
            End Set
        End Property
        ''' <summary>
        ''' TransitTime at 201 follows TrackingNbr at 200 because "trac" sorts before "tran".
        ''' </summary>
        <DataBinding(PropertyIndex:=201)> _
        Public Property TransitTime() As Int16
            Get
                ' Int16 value from its own key.
                Return Me.GetPropertyValue("TransitTime")
            End Get
            Set(ByVal value As Int16)
                ' Stored without changing ETADate.
                Me.SetPropertyValue("TransitTime", value)
            End Set
        End Property
        ''' <summary>
        ''' Properties are in string order, so User10 comes right after User1. The types differ by
        ''' number: User1 to User4 are 30-character strings, User5 and User6 Double, User7 and User8
        ''' 10-character strings, and User9 and User10 Integer.
        ''' </summary>
        <DataBinding(PropertyIndex:=202, StringSize:=30)> _
        Public Property User1() As String
            Get
                ' Returned as 30-character text.
                Return Me.GetPropertyValue("User1")
            End Get
            Set(ByVal value As String)
                ' Stored alone.
                Me.SetPropertyValue("User1", value)
            End Set
        End Property
        ''' <summary>
        ''' Integer at 203, placed between User1 and User2 by string order.
        ''' </summary>
        <DataBinding(PropertyIndex:=203)> _
        Public Property User10() As Integer
            Get
                ' Returned as an Integer.
                Return Me.GetPropertyValue("User10")
            End Get
            Set(ByVal value As Integer)
                ' Stored as given.
                Me.SetPropertyValue("User10", value)
            End Set
        End Property
        ''' <summary>
        ''' User2 at index 204 comes after User10.
        ''' </summary>
        <DataBinding(PropertyIndex:=204, StringSize:=30)> _
        Public Property User2() As String
            Get
                ' Returned as text.
                Return Me.GetPropertyValue("User2")
            End Get
            Set(ByVal value As String)
                ' Stored alone.
                Me.SetPropertyValue("User2", value)
            End Set
        End Property
        ''' <summary>
        ''' User3 at 205.
        ''' </summary>
        <DataBinding(PropertyIndex:=205, StringSize:=30)> _
        Public Property User3() As String
            Get
                ' Returned as text.
                Return Me.GetPropertyValue("User3")
            End Get
            Set(ByVal value As String)
                ' Stored as given.
                Me.SetPropertyValue("User3", value)
            End Set
        End Property
        ''' <summary>
        ''' User4 at 206 is the last 30-character user string.
        ''' </summary>
        <DataBinding(PropertyIndex:=206, StringSize:=30)> _
        Public Property User4() As String
            Get
                ' Returned as text.
                Return Me.GetPropertyValue("User4")
            End Get
            Set(ByVal value As String)
                ' Stored alone.
                Me.SetPropertyValue("User4", value)
            End Set
        End Property
        ''' <summary>
        ''' User5 at 207 is a Double.
        ''' </summary>
        <DataBinding(PropertyIndex:=207)> _
        Public Property User5() As Double
            Get
                ' Returned as a Double.
                Return Me.GetPropertyValue("User5")
            End Get
            Set(ByVal value As Double)
                ' Stored without rounding.
                Me.SetPropertyValue("User5", value)
            End Set
        End Property
        ''' <summary>
        ''' User6 at 208 is a Double.
        ''' </summary>
        <DataBinding(PropertyIndex:=208)> _
        Public Property User6() As Double
            Get
                ' Returned as a Double.
                Return Me.GetPropertyValue("User6")
            End Get
            Set(ByVal value As Double)
                ' Stored as given.
                Me.SetPropertyValue("User6", value)
            End Set
        End Property
        ''' <summary>
        ''' User7 at 209 is 10-character text.
        ''' </summary>
        <DataBinding(PropertyIndex:=209, StringSize:=10)> _
        Public Property User7() As String
            Get
                ' Returned as text.
                Return Me.GetPropertyValue("User7")
            End Get
            Set(ByVal value As String)
                ' Stored alone.
                Me.SetPropertyValue("User7", value)
            End Set
        End Property
        ''' <summary>
        ''' User8 at 210 is 10-character text.
        ''' </summary>
        <DataBinding(PropertyIndex:=210, StringSize:=10)> _
        Public Property User8() As String
            Get
                ' Returned as text.
                Return Me.GetPropertyValue("User8")
            End Get
            Set(ByVal value As String)
                ' Stored as given.
                Me.SetPropertyValue("User8", value)
            End Set
        End Property
        ''' <summary>
        ''' User9 at 211 is an Integer and the last User field by index.
        ''' </summary>
        <DataBinding(PropertyIndex:=211)> _
        Public Property User9() As Integer
            Get
                ' Returned as an Integer.
                Return Me.GetPropertyValue("User9")
            End Get
            Set(ByVal value As Integer)
                ' Stored alone.
                Me.SetPropertyValue("User9", value)
            End Set
        End Property
        ''' <summary>
        ''' WeekendDelivery at 212 follows User9 at 211 because "u" sorts before "w".
        ''' </summary>
        <DataBinding(PropertyIndex:=212)> _
        Public Property WeekendDelivery() As Int16
            Get
                ' Int16 flag from its own key.
                Return Me.GetPropertyValue("WeekendDelivery")
            End Get
            Set(ByVal value As Int16)
                ' Stored as given.
                Me.SetPropertyValue("WeekendDelivery", value)
            End Set
        End Property
        ''' <summary>
        ''' WholeOrdDisc at 213 follows WeekendDelivery at 212 because "we" sorts before "wh".
        ''' </summary>
        <DataBinding(PropertyIndex:=213)> _
        Public Property WholeOrdDisc() As Double
            Get
                ' Returned as a Double.
                Return Me.GetPropertyValue("WholeOrdDisc")
            End Get
            Set(ByVal value As Double)
                ' Stored apart from CuryWholeOrdDisc.
                Me.SetPropertyValue("WholeOrdDisc", value)
            End Set
        End Property
        ''' <summary>
        ''' WorkflowID is an Integer and WorkflowStatus a single character. The two are set
        ''' independently.
        ''' </summary>
        <DataBinding(PropertyIndex:=214)> _
        Public Property WorkflowID() As Integer
            Get
                ' Returned as an Integer.
                Return Me.GetPropertyValue("WorkflowID")
            End Get
            Set(ByVal value As Integer)
                ' Stored without changing WorkflowStatus.
                Me.SetPropertyValue("WorkflowID", value)
            End Set
        End Property
        ''' <summary>
        ''' WorkflowStatus at 215 follows WorkflowID at 214 because "workflowi" sorts before
        ''' "workflows".
        ''' </summary>
        <DataBinding(PropertyIndex:=215, StringSize:=1)> _
        Public Property WorkflowStatus() As String
            Get
                ' Returned as a one-character String.
                Return Me.GetPropertyValue("WorkflowStatus")
            End Get
            Set(ByVal value As String)
                ' Stored alone.
                Me.SetPropertyValue("WorkflowStatus", value)
            End Set
        End Property
        ''' <summary>
        ''' WSID at 216 follows WorkflowStatus at 215 because "wo" sorts before "ws".
        ''' </summary>
        <DataBinding(PropertyIndex:=216)> _
        Public Property WSID() As Integer
            Get
                ' Returned as an Integer.
                Return Me.GetPropertyValue("WSID")
            End Get
            Set(ByVal value As Integer)
                ' Stored apart from WSID01.
                Me.SetPropertyValue("WSID", value)
            End Set
        End Property
        ''' <summary>
        ''' WSID01 at 217 follows WSID because a name that is a prefix of another sorts first.
        ''' </summary>
        <DataBinding(PropertyIndex:=217)> _
        Public Property WSID01() As Integer
            Get
                ' Returned from its own key.
                Return Me.GetPropertyValue("WSID01")
            End Get
            Set(ByVal value As Integer)
                ' Stored alone.
                Me.SetPropertyValue("WSID01", value)
            End Set
        End Property
        ''' <summary>
        ''' Last property, at index 218, which brings the class to 219 bound fields. A new field at
        ''' the end takes index 219.
        ''' </summary>
        <DataBinding(PropertyIndex:=218, StringSize:=6)> _
        Public Property Zone() As String
            Get
                ' Returned as 6-character text.
                Return Me.GetPropertyValue("Zone")
            End Get
            Set(ByVal value As String)
                ' Stored as given.
                Me.SetPropertyValue("Zone", value)
            End Set
        End Property

#End Region
    End Class

End Module
