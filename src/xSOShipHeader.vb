Imports Solomon.Kernel

''' <summary>
''' Module members are Shared. The buffers and the cursor handle exist once per program run, and any
''' code in the assembly can reach them.
''' </summary>
Public Module sdoxsoshipheader
#Region "xSOShipHeader"
    ''' <summary>
    ''' Declared at module level, so one cursor handle is shared by every caller in the assembly. It
    ''' starts at 0. Init_xSOShipHeader fills it only when called with x_Cursor True.
    ''' </summary>
    Public CSR_xSOShipHeader As Int16               'Declares the SQL Cursor

    ''' <summary>
    ''' Registers both header buffers at level x_Level under the name bxSOShipHeader. A cursor is
    ''' opened only when x_Cursor is True. SetAddr runs first and unconditionally, so the buffers
    ''' are registered even when no cursor is asked for. Both parameters are ByRef, but this routine
    ''' only reads them, so the caller's variables come back as they went in.
    ''' </summary>
    Sub Init_xSOShipHeader(ByRef x_Level As Int16, ByRef x_Cursor As Boolean)
        ' SetAddr gets both module buffers, the level and one name, "bxSOShipHeader", in a single
        ' call. nxSOShipHeader gets no name of its own here. This call comes before the optional
        ' cursor call, so the buffers have already been passed for x_Level by the time SqlCursorEx
        ' receives that same level. The cursor call names the cursor "CSR_xSOShipHeader" and
        ' passes "xSOShipHeader" twice. Calling this routine again with x_Cursor True passes the
        ' current value of CSR_xSOShipHeader back to SqlCursorEx as its first argument.
        SetAddr(x_Level, "bxSOShipHeader", bxSOShipHeader, nxSOShipHeader)
        ' CSR_xSOShipHeader is passed in to receive the cursor handle. When x_Cursor is False,
        ' this routine does not touch the handle, and it keeps whatever value it already had. For
        ' a field that was never assigned, that value is 0, the Int16 default.
        If x_Cursor Then SqlCursorEx(CSR_xSOShipHeader, x_Level, "CSR_xSOShipHeader", "xSOShipHeader", "xSOShipHeader")
    End Sub

    ''' <summary>
    ''' Created once, on first use of the module, and never replaced by this code. Every routine
    ''' that reads bxSOShipHeader sees the same object and the same values.
    ''' </summary>
    Public bxSOShipHeader As New xsoshipheader              'declares buffer var for SDO
    ''' <summary>
    ''' A separate instance from bxSOShipHeader, so a change to one is not seen in the other.
    ''' Init_xSOShipHeader always passes the two to SetAddr together.
    ''' </summary>
    Public nxSOShipHeader As New xsoshipheader              'new buffer

    ''' <summary>
    ''' One shipment header row. Each property reads and writes its value through GetPropertyValue
    ''' and SetPropertyValue, keyed by a name string. Its DataBinding attribute gives the position
    ''' (PropertyIndex) and, for text fields, the width in characters (StringSize); numeric fields
    ''' carry no StringSize. The indices run from 0 to 218 with no gaps, in the text order of the
    ''' property names. Adding a field while keeping that order means renumbering every index after
    ''' it. The setters hand values on unchanged. No length, range or cross-field check happens
    ''' anywhere in this class.
    ''' </summary>
    Class xsoshipheader : Inherits SolomonDataObject
        ''' <summary>
        ''' Dates in this record are Integer, not Date, so they compare and sort as plain numbers.
        ''' If the stored value is Nothing, an Integer getter returns 0, because CType(Nothing,
        ''' Integer) is 0.
        ''' </summary>
        <DataBinding(PropertyIndex:=0)>
        Public Property AccrDocDate() As Integer
            Get
                ' The name string here must match the one in the setter exactly, character for
                ' character. Both are plain strings, so the compiler cannot catch a mismatch
                ' between them or with the property name.
                Return CType(GetPropertyValue("AccrDocDate"), Integer)
            End Get
            Set(ByVal Value As Integer)
                ' The Integer is passed on as given, and 0 and negative numbers are not filtered
                ' out. The getter also turns a missing value into 0. So writing 0 and never
                ' writing at all read back the same, and code that must tell an unset date from a
                ' zero one cannot rely on this property alone.
                SetPropertyValue("AccrDocDate", Value)
            End Set
        End Property


        ''' <summary>
        ''' AccrPerPost has the same width, 6, as PerPost and PerClosed. A value copied between
        ''' these three stays within the declared width.
        ''' </summary>
        <DataBinding(PropertyIndex:=1, StringSize:=6)>
        Public Property AccrPerPost() As [String]
            Get
                ' If the stored value is Nothing, CType(Nothing, String) returns Nothing, not an
                ' empty string. Calling .Length or .Trim on the result would then throw
                ' NullReferenceException.
                Return CType(GetPropertyValue("AccrPerPost"), [String])
            End Get
            Set(ByVal Value As [String])
                ' The value goes to SetPropertyValue exactly as given. StringSize is not checked
                ' on this path, so a 7-character value is passed on even though the field declares
                ' 6.
                SetPropertyValue("AccrPerPost", Value)
            End Set
        End Property


        ''' <summary>
        ''' Account fields in this record are all 10 wide and their paired Sub fields 24 wide:
        ''' AccrRevAcct/AccrRevSub, ARAcct/ARSub, DiscAcct/DiscSub, FrtAcct/FrtSub. A value can move
        ''' between any two of them within the declared width.
        ''' </summary>
        <DataBinding(PropertyIndex:=2, StringSize:=10)>
        Public Property AccrRevAcct() As [String]
            Get
                ' If GetPropertyValue returns something other than a String, CType still converts
                ' it, so a boxed 1234 reads as "1234". Only Nothing passes through as Nothing,
                ' which means a number stored here by mistake is not caught on read.
                Return CType(GetPropertyValue("AccrRevAcct"), [String])
            End Get
            Set(ByVal Value As [String])
                ' No Trim or padding happens on the way in. "1000" and "1000" followed by spaces
                ' reach SetPropertyValue as different strings, and VB's = on strings tells them
                ' apart unless the caller trims first.
                SetPropertyValue("AccrRevAcct", Value)
            End Set
        End Property


        ''' <summary>
        ''' AccrRevSub at index 3 is the Sub partner of AccrRevAcct at index 2. Any value that fits
        ''' the 10-wide account also fits this 24-wide Sub field. A Sub value longer than 10
        ''' characters would go past the account's declared width if copied the other way.
        ''' </summary>
        <DataBinding(PropertyIndex:=3, StringSize:=24)>
        Public Property AccrRevSub() As [String]
            Get
                Return CType(GetPropertyValue("AccrRevSub"), [String])
            End Get
            Set(ByVal Value As [String])
                ' The account and its Sub field are set by separate calls. Changing this one
                ' leaves AccrRevAcct as it was, so a caller replacing the pair must set both.
                SetPropertyValue("AccrRevSub", Value)
            End Set
        End Property


        ''' <summary>
        ''' AccrShipRegisterID is 10 wide, the same as ShipRegisterID.
        ''' </summary>
        <DataBinding(PropertyIndex:=4, StringSize:=10)>
        Public Property AccrShipRegisterID() As [String]
            Get
                ' VB's = on strings treats Nothing as "", so an unset AccrShipRegisterID compares
                ' equal to an empty ShipRegisterID. String.Equals(AccrShipRegisterID,
                ' ShipRegisterID) returns False in that same case.
                Return CType(GetPropertyValue("AccrShipRegisterID"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("AccrShipRegisterID", Value)
            End Set
        End Property


        ''' <summary>
        ''' StringSize 1 declares room for one character. The same holds for BIInvoice, BMIMultDiv,
        ''' CuryMultDiv, ShiptoType, Status and WorkflowStatus.
        ''' </summary>
        <DataBinding(PropertyIndex:=5, StringSize:=1)>
        Public Property AddressType() As [String]
            Get
                ' Code that reads AddressType.Chars(0) throws IndexOutOfRangeException on "" and
                ' NullReferenceException on Nothing. It can also get a longer string than one
                ' character, because the setter passes any length.
                Return CType(GetPropertyValue("AddressType"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("AddressType", Value)
            End Set
        End Property


        ''' <summary>
        ''' Int16 fields hold -32768 to 32767. Under VB's default overflow checking, converting a
        ''' value outside that range to Int16 for this setter throws OverflowException rather than
        ''' wrapping.
        ''' </summary>
        <DataBinding(PropertyIndex:=6)>
        Public Property AdminHold() As Int16
            Get
                ' If the stored object is a Boolean, CType to Int16 turns True into -1 and False
                ' into 0. A test written as AdminHold = 1 would then miss a stored True, while
                ' AdminHold <> 0 catches both 1 and -1.
                Return CType(GetPropertyValue("AdminHold"), Int16)
            End Get
            Set(ByVal Value As Int16)
                ' Where implicit conversion is allowed, assigning True to this Int16 property
                ' passes -1 by the same VB rule. Assigning the Double 0.5 rounds half to even and
                ' passes 0.
                SetPropertyValue("AdminHold", Value)
            End Set
        End Property


        ''' <summary>
        ''' AppliedToDocRef is 15 wide, the same as OrdNbr and InvcNbr, so a document number taken
        ''' from either fits its declared width.
        ''' </summary>
        <DataBinding(PropertyIndex:=7, StringSize:=15)>
        Public Property AppliedToDocRef() As [String]
            Get
                Return CType(GetPropertyValue("AppliedToDocRef"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("AppliedToDocRef", Value)
            End Set
        End Property


        ''' <summary>
        ''' ARAcct is at index 8, but its Sub partner ARSub is at 11, with ARBatNbr and ARDocType in
        ''' between. Code that finds an account's Sub field by adding 1 to the index would land on
        ''' ARBatNbr here.
        ''' </summary>
        <DataBinding(PropertyIndex:=8, StringSize:=10)>
        Public Property ARAcct() As [String]
            Get
                Return CType(GetPropertyValue("ARAcct"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("ARAcct", Value)
            End Set
        End Property


        ''' <summary>
        ''' ARBatNbr and INBatNbr are both 10 wide and are kept in separate slots. Setting one
        ''' leaves the other unchanged.
        ''' </summary>
        <DataBinding(PropertyIndex:=9, StringSize:=10)>
        Public Property ARBatNbr() As [String]
            Get
                Return CType(GetPropertyValue("ARBatNbr"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("ARBatNbr", Value)
            End Set
        End Property


        ''' <summary>
        ''' ARDocType is 2 wide, like CertID and TermsID. A 3-character value such as "ABC" still
        ''' reaches SetPropertyValue, one character over.
        ''' </summary>
        <DataBinding(PropertyIndex:=10, StringSize:=2)>
        Public Property ARDocType() As [String]
            Get
                Return CType(GetPropertyValue("ARDocType"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("ARDocType", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=11, StringSize:=24)>
        Public Property ARSub() As [String]
            Get
                Return CType(GetPropertyValue("ARSub"), [String])
            End Get
            Set(ByVal Value As [String])
                ' Setting ARSub does not touch ARAcct. The two are read and written through
                ' different name strings, so a caller moving an account pair must set both.
                SetPropertyValue("ARSub", Value)
            End Set
        End Property


        ''' <summary>
        ''' ASID at index 12 and ASID01 at 13 are both Integer. Converting a Long above 2147483647,
        ''' such as 3000000000, into either one throws OverflowException instead of wrapping.
        ''' </summary>
        <DataBinding(PropertyIndex:=12)>
        Public Property ASID() As Integer
            Get
                ' If the stored object is a Double, CType to Integer rounds half to even: 2.5
                ' reads as 2 and 3.5 reads as 4. A fractional value stored here therefore does not
                ' simply lose its fraction.
                Return CType(GetPropertyValue("ASID"), Integer)
            End Get
            Set(ByVal Value As Integer)
                SetPropertyValue("ASID", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=13)>
        Public Property ASID01() As Integer
            Get
                Return CType(GetPropertyValue("ASID01"), Integer)
            End Get
            Set(ByVal Value As Integer)
                SetPropertyValue("ASID01", Value)
            End Set
        End Property


        ''' <summary>
        ''' AuthNbr is the only 20-wide field in this record. No other field here has the same
        ''' declared width to receive a copy of it.
        ''' </summary>
        <DataBinding(PropertyIndex:=14, StringSize:=20)>
        Public Property AuthNbr() As [String]
            Get
                Return CType(GetPropertyValue("AuthNbr"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("AuthNbr", Value)
            End Set
        End Property


        ''' <summary>
        ''' Like the other Int16 flags, AutoReleaseReturn reads 0 when nothing was stored. An unset
        ''' flag and one cleared to 0 cannot be told apart through the getter.
        ''' </summary>
        <DataBinding(PropertyIndex:=15)>
        Public Property AutoReleaseReturn() As Int16
            Get
                Return CType(GetPropertyValue("AutoReleaseReturn"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("AutoReleaseReturn", Value)
            End Set
        End Property


        ''' <summary>
        ''' Amounts are Double, so binary rounding applies. For example, 0.1 + 0.2 gives
        ''' 0.30000000000000004, not 0.3. Compare amounts after rounding or within a tolerance, not
        ''' with =.
        ''' </summary>
        <DataBinding(PropertyIndex:=16)>
        Public Property BalDue() As [Double]
            Get
                ' CType to Double widens a boxed Integer or Int16, so a stored 5 reads as 5.0. A
                ' stored text that is not a number, such as "abc", throws InvalidCastException
                ' instead of returning 0.
                Return CType(GetPropertyValue("BalDue"), [Double])
            End Get
            Set(ByVal Value As [Double])
                ' Negative values, NaN and infinities are passed on as given. NaN needs care: in
                ' VB, NaN = NaN is False, so a NaN balance does not even match itself.
                SetPropertyValue("BalDue", Value)
            End Set
        End Property


        ''' <summary>
        ''' BIInvoice is a one-character String, while neighbouring flags such as BillAddrSpecial
        ''' and BillThruProject are Int16. It is therefore compared as text, and "1" = 1 only holds
        ''' after a conversion.
        ''' </summary>
        <DataBinding(PropertyIndex:=17, StringSize:=1)>
        Public Property BIInvoice() As [String]
            Get
                Return CType(GetPropertyValue("BIInvoice"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("BIInvoice", Value)
            End Set
        End Property


        ''' <summary>
        ''' Each Bill address field has the same StringSize as its Ship twin: Addr1 and Addr2 are
        ''' 60, Name 60, Attn 30, City 30, Phone 30, State 3, Country 3, Zip 10. Copying one address
        ''' block onto the other therefore fits field by field.
        ''' </summary>
        <DataBinding(PropertyIndex:=18, StringSize:=60)>
        Public Property BillAddr1() As [String]
            Get
                ' An unset address line reads as Nothing. Joining the two lines with & treats
                ' Nothing as "", so BillAddr1 & BillAddr2 still works, while BillAddr1.Length on
                ' an unset line throws.
                Return CType(GetPropertyValue("BillAddr1"), [String])
            End Get
            Set(ByVal Value As [String])
                ' A line longer than 60 characters passes through this setter unchanged. Copying
                ' it to ShipAddr1 would go past that field's width by the same number of
                ' characters.
                SetPropertyValue("BillAddr1", Value)
            End Set
        End Property


        ''' <summary>
        ''' BillAddr2 is its own slot. Nothing in this class moves overflow text from BillAddr1 into
        ''' it or joins the two lines.
        ''' </summary>
        <DataBinding(PropertyIndex:=19, StringSize:=60)>
        Public Property BillAddr2() As [String]
            Get
                Return CType(GetPropertyValue("BillAddr2"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("BillAddr2", Value)
            End Set
        End Property


        ''' <summary>
        ''' BillAddrSpecial at index 20 and ShipAddrSpecial at 154 are both Int16, so this flag
        ''' copies between the two address blocks with no type conversion.
        ''' </summary>
        <DataBinding(PropertyIndex:=20)>
        Public Property BillAddrSpecial() As Int16
            Get
                Return CType(GetPropertyValue("BillAddrSpecial"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("BillAddrSpecial", Value)
            End Set
        End Property


        ''' <summary>
        ''' BillAttn is 30 wide, the same as BillCity and BillPhone. Each has its own slot, so
        ''' clearing one leaves the others as they were.
        ''' </summary>
        <DataBinding(PropertyIndex:=21, StringSize:=30)>
        Public Property BillAttn() As [String]
            Get
                Return CType(GetPropertyValue("BillAttn"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("BillAttn", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=22, StringSize:=30)>
        Public Property BillCity() As [String]
            Get
                Return CType(GetPropertyValue("BillCity"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("BillCity", Value)
            End Set
        End Property


        ''' <summary>
        ''' BillCountry and BillState are both 3 wide. A 2-character code fits with one character to
        ''' spare, and the setter does not pad it to 3.
        ''' </summary>
        <DataBinding(PropertyIndex:=23, StringSize:=3)>
        Public Property BillCountry() As [String]
            Get
                Return CType(GetPropertyValue("BillCountry"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("BillCountry", Value)
            End Set
        End Property


        ''' <summary>
        ''' BillName is 60 wide, the same as BuyerName and ShipName.
        ''' </summary>
        <DataBinding(PropertyIndex:=24, StringSize:=60)>
        Public Property BillName() As [String]
            Get
                Return CType(GetPropertyValue("BillName"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("BillName", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=25, StringSize:=30)>
        Public Property BillPhone() As [String]
            Get
                Return CType(GetPropertyValue("BillPhone"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("BillPhone", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=26, StringSize:=3)>
        Public Property BillState() As [String]
            Get
                Return CType(GetPropertyValue("BillState"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("BillState", Value)
            End Set
        End Property


        ''' <summary>
        ''' BillThruProject is Int16, while ProjectID is a 16-wide String. The two are separate
        ''' slots of different types, and setting one does not change the other.
        ''' </summary>
        <DataBinding(PropertyIndex:=27)>
        Public Property BillThruProject() As Int16
            Get
                Return CType(GetPropertyValue("BillThruProject"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("BillThruProject", Value)
            End Set
        End Property


        ''' <summary>
        ''' BillZip and ShipZip are both 10 wide. A value such as "12345-6789" uses all 10
        ''' characters, and one more character would go past the declared width.
        ''' </summary>
        <DataBinding(PropertyIndex:=28, StringSize:=10)>
        Public Property BillZip() As [String]
            Get
                Return CType(GetPropertyValue("BillZip"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("BillZip", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=29, StringSize:=15)>
        Public Property BlktOrdNbr() As [String]
            Get
                Return CType(GetPropertyValue("BlktOrdNbr"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("BlktOrdNbr", Value)
            End Set
        End Property


        ''' <summary>
        ''' BMICost and TotCost are separate Double slots at indices 30 and 188. Setting one leaves
        ''' the other unchanged.
        ''' </summary>
        <DataBinding(PropertyIndex:=30)>
        Public Property BMICost() As [Double]
            Get
                Return CType(GetPropertyValue("BMICost"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("BMICost", Value)
            End Set
        End Property


        ''' <summary>
        ''' BMICuryID is 4 wide like CuryID, and BMIRtTp is 6 wide like CuryRateType. Values copied
        ''' between these pairs keep within the declared width.
        ''' </summary>
        <DataBinding(PropertyIndex:=31, StringSize:=4)>
        Public Property BMICuryID() As [String]
            Get
                ' When only one of BMICuryID and CuryID is Nothing and the other is "",
                ' String.Equals returns False, while VB's = returns True. Pick the comparison with
                ' that difference in mind.
                Return CType(GetPropertyValue("BMICuryID"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("BMICuryID", Value)
            End Set
        End Property


        ''' <summary>
        ''' BMIEffDate and CuryEffDate are both Integer dates stored separately. Updating one does
        ''' not update the other.
        ''' </summary>
        <DataBinding(PropertyIndex:=32)>
        Public Property BMIEffDate() As Integer
            Get
                Return CType(GetPropertyValue("BMIEffDate"), Integer)
            End Get
            Set(ByVal Value As Integer)
                SetPropertyValue("BMIEffDate", Value)
            End Set
        End Property


        ''' <summary>
        ''' Neither BMIMultDiv nor CuryMultDiv is read by any code in this class, so whatever
        ''' one-character value is set here has no effect inside it.
        ''' </summary>
        <DataBinding(PropertyIndex:=33, StringSize:=1)>
        Public Property BMIMultDiv() As [String]
            Get
                Return CType(GetPropertyValue("BMIMultDiv"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("BMIMultDiv", Value)
            End Set
        End Property


        ''' <summary>
        ''' A rate of 0 passes through unchecked. Dividing a Double by it does not throw: 1.0 / 0
        ''' gives Infinity and 0.0 / 0 gives NaN, and either can then spread silently into other
        ''' amounts.
        ''' </summary>
        <DataBinding(PropertyIndex:=34)>
        Public Property BMIRate() As [Double]
            Get
                Return CType(GetPropertyValue("BMIRate"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("BMIRate", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=35, StringSize:=6)>
        Public Property BMIRtTp() As [String]
            Get
                Return CType(GetPropertyValue("BMIRtTp"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("BMIRtTp", Value)
            End Set
        End Property


        ''' <summary>
        ''' BookCntr is Int16 but BookCntrMisc is Integer. A BookCntrMisc value above 32767, such as
        ''' 40000, does not fit into BookCntr and throws OverflowException on conversion.
        ''' </summary>
        <DataBinding(PropertyIndex:=36)>
        Public Property BookCntr() As Int16
            Get
                Return CType(GetPropertyValue("BookCntr"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("BookCntr", Value)
            End Set
        End Property


        ''' <summary>
        ''' BookCntrMisc is Integer and holds up to 2147483647, far past the 32767 ceiling of
        ''' BookCntr at index 36.
        ''' </summary>
        <DataBinding(PropertyIndex:=37)>
        Public Property BookCntrMisc() As Integer
            Get
                Return CType(GetPropertyValue("BookCntrMisc"), Integer)
            End Get
            Set(ByVal Value As Integer)
                SetPropertyValue("BookCntrMisc", Value)
            End Set
        End Property


        ''' <summary>
        ''' BoxCntr and TotBoxes are separate Int16 slots. Counting boxes in one does not update the
        ''' other.
        ''' </summary>
        <DataBinding(PropertyIndex:=38)>
        Public Property BoxCntr() As Int16
            Get
                Return CType(GetPropertyValue("BoxCntr"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("BoxCntr", Value)
            End Set
        End Property


        ''' <summary>
        ''' BuildActQty at index 39 and BuildQty at 43 are separate Doubles, and nothing here
        ''' compares or links them.
        ''' </summary>
        <DataBinding(PropertyIndex:=39)>
        Public Property BuildActQty() As [Double]
            Get
                Return CType(GetPropertyValue("BuildActQty"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("BuildActQty", Value)
            End Set
        End Property


        ''' <summary>
        ''' These dates are plain Integers, so subtracting two of them gives a number, not a
        ''' TimeSpan. Whether that number counts days depends on how the values were written, and
        ''' this class does not fix that.
        ''' </summary>
        <DataBinding(PropertyIndex:=40)>
        Public Property BuildCmpltDate() As Integer
            Get
                Return CType(GetPropertyValue("BuildCmpltDate"), Integer)
            End Get
            Set(ByVal Value As Integer)
                SetPropertyValue("BuildCmpltDate", Value)
            End Set
        End Property


        ''' <summary>
        ''' BuildInvtID is 30 wide, three times the 10 of SiteID and the other site fields. An ID
        ''' longer than 10 characters fits here but not there.
        ''' </summary>
        <DataBinding(PropertyIndex:=41, StringSize:=30)>
        Public Property BuildInvtID() As [String]
            Get
                Return CType(GetPropertyValue("BuildInvtID"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("BuildInvtID", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=42)>
        Public Property BuildLotSerCntr() As Integer
            Get
                Return CType(GetPropertyValue("BuildLotSerCntr"), Integer)
            End Get
            Set(ByVal Value As Integer)
                SetPropertyValue("BuildLotSerCntr", Value)
            End Set
        End Property


        ''' <summary>
        ''' BuildQty holds any Double, including negative and fractional values. No check ties it to
        ''' BuildActQty or to the Int16 counters.
        ''' </summary>
        <DataBinding(PropertyIndex:=43)>
        Public Property BuildQty() As [Double]
            Get
                Return CType(GetPropertyValue("BuildQty"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("BuildQty", Value)
            End Set
        End Property


        ''' <summary>
        ''' Double sums drift. Adding 0.1 ten times gives 0.9999999999999999, so a total built up in
        ''' a loop and stored here can differ from the expected 1 in the last digits.
        ''' </summary>
        <DataBinding(PropertyIndex:=44)>
        Public Property BuildTotalCost() As [Double]
            Get
                Return CType(GetPropertyValue("BuildTotalCost"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("BuildTotalCost", Value)
            End Set
        End Property


        ''' <summary>
        ''' BuyerID (10 wide) and BuyerName (60 wide) are set independently. Nothing in this class
        ''' fills the name from the ID.
        ''' </summary>
        <DataBinding(PropertyIndex:=45, StringSize:=10)>
        Public Property BuyerID() As [String]
            Get
                Return CType(GetPropertyValue("BuyerID"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("BuyerID", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=46, StringSize:=60)>
        Public Property BuyerName() As [String]
            Get
                Return CType(GetPropertyValue("BuyerName"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("BuyerName", Value)
            End Set
        End Property


        ''' <summary>
        ''' CancelBO, Cancelled and CancelOrder are three separate Int16 values at indices 47, 48
        ''' and 49. Setting one leaves the other two unchanged.
        ''' </summary>
        <DataBinding(PropertyIndex:=47)>
        Public Property CancelBO() As Int16
            Get
                Return CType(GetPropertyValue("CancelBO"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("CancelBO", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=48)>
        Public Property Cancelled() As Int16
            Get
                Return CType(GetPropertyValue("Cancelled"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("Cancelled", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=49)>
        Public Property CancelOrder() As Int16
            Get
                Return CType(GetPropertyValue("CancelOrder"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("CancelOrder", Value)
            End Set
        End Property


        ''' <summary>
        ''' CertID is a 2-wide String, and CertNoteID at index 51 is an Integer. They are
        ''' independent slots of different types.
        ''' </summary>
        <DataBinding(PropertyIndex:=50, StringSize:=2)>
        Public Property CertID() As [String]
            Get
                Return CType(GetPropertyValue("CertID"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("CertID", Value)
            End Set
        End Property


        ''' <summary>
        ''' CertNoteID, like NoteID at index 120, is an Integer that reads 0 when unset.
        ''' </summary>
        <DataBinding(PropertyIndex:=51)>
        Public Property CertNoteID() As Integer
            Get
                Return CType(GetPropertyValue("CertNoteID"), Integer)
            End Get
            Set(ByVal Value As Integer)
                SetPropertyValue("CertNoteID", Value)
            End Set
        End Property


        ''' <summary>
        ''' ChainDisc is a 15-wide String, not a Double like DiscPct. It reads back as text, and
        ''' CDbl on text that is not a number throws InvalidCastException.
        ''' </summary>
        <DataBinding(PropertyIndex:=52, StringSize:=15)>
        Public Property ChainDisc() As [String]
            Get
                Return CType(GetPropertyValue("ChainDisc"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("ChainDisc", Value)
            End Set
        End Property


        ''' <summary>
        ''' CmmnPct is a Double with no range check, so values such as 150 or -5 pass as given.
        ''' </summary>
        <DataBinding(PropertyIndex:=53)>
        Public Property CmmnPct() As [Double]
            Get
                Return CType(GetPropertyValue("CmmnPct"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("CmmnPct", Value)
            End Set
        End Property


        ''' <summary>
        ''' ConsolInv is an Int16 that reads 0 when unset, like the other flags in this record.
        ''' </summary>
        <DataBinding(PropertyIndex:=54)>
        Public Property ConsolInv() As Int16
            Get
                Return CType(GetPropertyValue("ConsolInv"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("ConsolInv", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=55, StringSize:=25)>
        Public Property ContractNbr() As [String]
            Get
                Return CType(GetPropertyValue("ContractNbr"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("ContractNbr", Value)
            End Set
        End Property


        ''' <summary>
        ''' CpnyID is read and written like any other 10-wide field. Nothing in this class fills it
        ''' in.
        ''' </summary>
        <DataBinding(PropertyIndex:=56, StringSize:=10)>
        Public Property CpnyID() As [String]
            Get
                Return CType(GetPropertyValue("CpnyID"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("CpnyID", Value)
            End Set
        End Property


        ''' <summary>
        ''' A day count stored in Int16 cannot go past 32767. A negative count such as -3 passes
        ''' through unchecked.
        ''' </summary>
        <DataBinding(PropertyIndex:=57)>
        Public Property CreditApprDays() As Int16
            Get
                Return CType(GetPropertyValue("CreditApprDays"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("CreditApprDays", Value)
            End Set
        End Property


        ''' <summary>
        ''' CreditApprLimit is not compared with BalDue or any other amount anywhere in this class.
        ''' </summary>
        <DataBinding(PropertyIndex:=58)>
        Public Property CreditApprLimit() As [Double]
            Get
                Return CType(GetPropertyValue("CreditApprLimit"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("CreditApprLimit", Value)
            End Set
        End Property


        ''' <summary>
        ''' CreditChk and CreditHold are separate Int16 values. Setting CreditHold changes neither
        ''' CreditChk nor CreditHoldDate.
        ''' </summary>
        <DataBinding(PropertyIndex:=59)>
        Public Property CreditChk() As Int16
            Get
                Return CType(GetPropertyValue("CreditChk"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("CreditChk", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=60)>
        Public Property CreditHold() As Int16
            Get
                Return CType(GetPropertyValue("CreditHold"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("CreditHold", Value)
            End Set
        End Property


        ''' <summary>
        ''' CreditHoldDate is not written when CreditHold changes. A caller that wants the two to
        ''' agree must set both.
        ''' </summary>
        <DataBinding(PropertyIndex:=61)>
        Public Property CreditHoldDate() As Integer
            Get
                Return CType(GetPropertyValue("CreditHoldDate"), Integer)
            End Get
            Set(ByVal Value As Integer)
                SetPropertyValue("CreditHoldDate", Value)
            End Set
        End Property


        ''' <summary>
        ''' Crtd_DateTime is a single Integer, so its range is -2147483648 to 2147483647.
        ''' </summary>
        <DataBinding(PropertyIndex:=62)>
        Public Property Crtd_DateTime() As Integer
            Get
                Return CType(GetPropertyValue("Crtd_DateTime"), Integer)
            End Get
            Set(ByVal Value As Integer)
                SetPropertyValue("Crtd_DateTime", Value)
            End Set
        End Property


        ''' <summary>
        ''' Crtd_Prog and LUpd_Prog are both 8 wide, and Crtd_User and LUpd_User both 10. This class
        ''' fills in none of the creation or last-update fields by itself; they hold only what a
        ''' caller writes.
        ''' </summary>
        <DataBinding(PropertyIndex:=63, StringSize:=8)>
        Public Property Crtd_Prog() As [String]
            Get
                Return CType(GetPropertyValue("Crtd_Prog"), [String])
            End Get
            Set(ByVal Value As [String])
                ' A program name longer than 8 characters reaches SetPropertyValue unchanged. The
                ' setter does not cut it to the declared width.
                SetPropertyValue("Crtd_Prog", Value)
            End Set
        End Property


        ''' <summary>
        ''' Crtd_User is 10 wide, like LUpd_User. The two are set separately, so updating LUpd_User
        ''' leaves the creator as it was.
        ''' </summary>
        <DataBinding(PropertyIndex:=64, StringSize:=10)>
        Public Property Crtd_User() As [String]
            Get
                Return CType(GetPropertyValue("Crtd_User"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("Crtd_User", Value)
            End Set
        End Property


        ''' <summary>
        ''' Each Cury amount is stored apart from its base-amount twin, for example CuryBalDue and
        ''' BalDue, CuryTotInvc and TotInvc, CuryTotTax and TotTax. Setting one leaves the other as
        ''' it was. No conversion through CuryRate or CuryMultDiv happens in this class.
        ''' </summary>
        <DataBinding(PropertyIndex:=65)>
        Public Property CuryBalDue() As [Double]
            Get
                ' An unset CuryBalDue reads as 0.0, the same as a real zero balance, so the getter
                ' alone cannot show whether the field was ever written.
                Return CType(GetPropertyValue("CuryBalDue"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("CuryBalDue", Value)
            End Set
        End Property


        ''' <summary>
        ''' CuryBuildTotCost and BuildTotalCost are separate Doubles. Setting either one leaves the
        ''' other untouched.
        ''' </summary>
        <DataBinding(PropertyIndex:=66)>
        Public Property CuryBuildTotCost() As [Double]
            Get
                Return CType(GetPropertyValue("CuryBuildTotCost"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("CuryBuildTotCost", Value)
            End Set
        End Property


        ''' <summary>
        ''' CuryEffDate is an Integer date that is not tied to CuryRate. Changing the rate does not
        ''' change this date.
        ''' </summary>
        <DataBinding(PropertyIndex:=67)>
        Public Property CuryEffDate() As Integer
            Get
                Return CType(GetPropertyValue("CuryEffDate"), Integer)
            End Get
            Set(ByVal Value As Integer)
                SetPropertyValue("CuryEffDate", Value)
            End Set
        End Property


        ''' <summary>
        ''' CuryID is 4 wide. A 3-character code fits with one character to spare, and it is not
        ''' padded on the way in.
        ''' </summary>
        <DataBinding(PropertyIndex:=68, StringSize:=4)>
        Public Property CuryID() As [String]
            Get
                Return CType(GetPropertyValue("CuryID"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("CuryID", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=69, StringSize:=1)>
        Public Property CuryMultDiv() As [String]
            Get
                Return CType(GetPropertyValue("CuryMultDiv"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("CuryMultDiv", Value)
            End Set
        End Property


        ''' <summary>
        ''' CuryPremFrtAmt and PremFrtAmt at index 131 are separate Doubles, set one at a time.
        ''' </summary>
        <DataBinding(PropertyIndex:=70)>
        Public Property CuryPremFrtAmt() As [Double]
            Get
                Return CType(GetPropertyValue("CuryPremFrtAmt"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("CuryPremFrtAmt", Value)
            End Set
        End Property


        ''' <summary>
        ''' CuryRate is passed on without a check, so 0, negative values and NaN can all be stored
        ''' here.
        ''' </summary>
        <DataBinding(PropertyIndex:=71)>
        Public Property CuryRate() As [Double]
            Get
                Return CType(GetPropertyValue("CuryRate"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("CuryRate", Value)
            End Set
        End Property


        ''' <summary>
        ''' CuryRateType is 6 wide, and BMIRtTp has the same width.
        ''' </summary>
        <DataBinding(PropertyIndex:=72, StringSize:=6)>
        Public Property CuryRateType() As [String]
            Get
                Return CType(GetPropertyValue("CuryRateType"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("CuryRateType", Value)
            End Set
        End Property


        ''' <summary>
        ''' Math.Round on Doubles rounds half to even by default: Math.Round(0.125, 2) gives 0.12,
        ''' not 0.13. Use MidpointRounding.AwayFromZero where 0.13 is wanted.
        ''' </summary>
        <DataBinding(PropertyIndex:=73)>
        Public Property CuryTotFrtCost() As [Double]
            Get
                Return CType(GetPropertyValue("CuryTotFrtCost"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("CuryTotFrtCost", Value)
            End Set
        End Property


        ''' <summary>
        ''' Some decimal values cannot be held exactly. Math.Round(2.675, 2) gives 2.67, because
        ''' 2.675 is stored as a Double slightly below 2.675.
        ''' </summary>
        <DataBinding(PropertyIndex:=74)>
        Public Property CuryTotFrtInvc() As [Double]
            Get
                Return CType(GetPropertyValue("CuryTotFrtInvc"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("CuryTotFrtInvc", Value)
            End Set
        End Property


        ''' <summary>
        ''' CuryTotInvc is not computed from the other Cury totals anywhere in this class. It holds
        ''' only what a caller writes.
        ''' </summary>
        <DataBinding(PropertyIndex:=75)>
        Public Property CuryTotInvc() As [Double]
            Get
                Return CType(GetPropertyValue("CuryTotInvc"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("CuryTotInvc", Value)
            End Set
        End Property


        ''' <summary>
        ''' Multiplying also drifts: 1.1 * 3 gives 3.3000000000000003 as a Double. A line discount
        ''' total compared with = against 3.3 would not match.
        ''' </summary>
        <DataBinding(PropertyIndex:=76)>
        Public Property CuryTotLineDisc() As [Double]
            Get
                Return CType(GetPropertyValue("CuryTotLineDisc"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("CuryTotLineDisc", Value)
            End Set
        End Property


        ''' <summary>
        ''' CuryTotMerch reads 0.0 when nothing was stored.
        ''' </summary>
        <DataBinding(PropertyIndex:=77)>
        Public Property CuryTotMerch() As [Double]
            Get
                Return CType(GetPropertyValue("CuryTotMerch"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("CuryTotMerch", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=78)>
        Public Property CuryTotMisc() As [Double]
            Get
                Return CType(GetPropertyValue("CuryTotMisc"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("CuryTotMisc", Value)
            End Set
        End Property


        ''' <summary>
        ''' CuryTotPmt and TotPmt are separate Doubles at indices 79 and 196. Recording a payment in
        ''' one leaves the other unchanged.
        ''' </summary>
        <DataBinding(PropertyIndex:=79)>
        Public Property CuryTotPmt() As [Double]
            Get
                Return CType(GetPropertyValue("CuryTotPmt"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("CuryTotPmt", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=80)>
        Public Property CuryTotTax() As [Double]
            Get
                Return CType(GetPropertyValue("CuryTotTax"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("CuryTotTax", Value)
            End Set
        End Property


        ''' <summary>
        ''' CuryTotTxbl and CuryTotTax are independent. No tax is worked out from the taxable amount
        ''' in this class.
        ''' </summary>
        <DataBinding(PropertyIndex:=81)>
        Public Property CuryTotTxbl() As [Double]
            Get
                Return CType(GetPropertyValue("CuryTotTxbl"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("CuryTotTxbl", Value)
            End Set
        End Property


        ''' <summary>
        ''' CuryWholeOrdDisc and WholeOrdDisc at index 213 are stored apart, like the other Cury and
        ''' base pairs.
        ''' </summary>
        <DataBinding(PropertyIndex:=82)>
        Public Property CuryWholeOrdDisc() As [Double]
            Get
                Return CType(GetPropertyValue("CuryWholeOrdDisc"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("CuryWholeOrdDisc", Value)
            End Set
        End Property


        ''' <summary>
        ''' CustGLClassID is 4 wide, like CuryID, LanguageID and SOTypeID.
        ''' </summary>
        <DataBinding(PropertyIndex:=83, StringSize:=4)>
        Public Property CustGLClassID() As [String]
            Get
                Return CType(GetPropertyValue("CustGLClassID"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("CustGLClassID", Value)
            End Set
        End Property


        ''' <summary>
        ''' CustID, ShipCustID and ShipVendID are all 15 wide.
        ''' </summary>
        <DataBinding(PropertyIndex:=84, StringSize:=15)>
        Public Property CustID() As [String]
            Get
                ' An unset CustID reads as Nothing. Passing it to code that calls .Trim without a
                ' Nothing check throws NullReferenceException.
                Return CType(GetPropertyValue("CustID"), [String])
            End Get
            Set(ByVal Value As [String])
                ' Setting CustID does not change ShipCustID. The two customer ID fields are
                ' written independently.
                SetPropertyValue("CustID", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=85, StringSize:=25)>
        Public Property CustOrdNbr() As [String]
            Get
                Return CType(GetPropertyValue("CustOrdNbr"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("CustOrdNbr", Value)
            End Set
        End Property


        ''' <summary>
        ''' DateCancelled is not set by Cancelled or CancelOrder. Each of these fields changes only
        ''' through its own setter.
        ''' </summary>
        <DataBinding(PropertyIndex:=86)>
        Public Property DateCancelled() As Integer
            Get
                Return CType(GetPropertyValue("DateCancelled"), Integer)
            End Get
            Set(ByVal Value As Integer)
                SetPropertyValue("DateCancelled", Value)
            End Set
        End Property


        ''' <summary>
        ''' Dept and Div are both 30 wide and are set separately.
        ''' </summary>
        <DataBinding(PropertyIndex:=87, StringSize:=30)>
        Public Property Dept() As [String]
            Get
                Return CType(GetPropertyValue("Dept"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("Dept", Value)
            End Set
        End Property


        ''' <summary>
        ''' DiscAcct is at index 88 and DiscSub at 90, with DiscPct at 89 between them, so the
        ''' account and its Sub field are two positions apart.
        ''' </summary>
        <DataBinding(PropertyIndex:=88, StringSize:=10)>
        Public Property DiscAcct() As [String]
            Get
                Return CType(GetPropertyValue("DiscAcct"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("DiscAcct", Value)
            End Set
        End Property


        ''' <summary>
        ''' DiscPct is a Double with no range check. A value of 100 or more, or below 0, passes as
        ''' given.
        ''' </summary>
        <DataBinding(PropertyIndex:=89)>
        Public Property DiscPct() As [Double]
            Get
                Return CType(GetPropertyValue("DiscPct"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("DiscPct", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=90, StringSize:=24)>
        Public Property DiscSub() As [String]
            Get
                Return CType(GetPropertyValue("DiscSub"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("DiscSub", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=91, StringSize:=30)>
        Public Property Div() As [String]
            Get
                Return CType(GetPropertyValue("Div"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("Div", Value)
            End Set
        End Property


        ''' <summary>
        ''' DropShip is Int16. Where implicit conversion is allowed, assigning True stores -1, not
        ''' 1.
        ''' </summary>
        <DataBinding(PropertyIndex:=92)>
        Public Property DropShip() As Int16
            Get
                Return CType(GetPropertyValue("DropShip"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("DropShip", Value)
            End Set
        End Property


        ''' <summary>
        ''' EDI810 at index 93 and EDI856 at 94 are separate Int16 values, each set on its own.
        ''' </summary>
        <DataBinding(PropertyIndex:=93)>
        Public Property EDI810() As Int16
            Get
                Return CType(GetPropertyValue("EDI810"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("EDI810", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=94)>
        Public Property EDI856() As Int16
            Get
                Return CType(GetPropertyValue("EDI856"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("EDI856", Value)
            End Set
        End Property


        ''' <summary>
        ''' EDIASNProcNbr and EDIInvcProcNbr are both 10 wide and independent of each other.
        ''' </summary>
        <DataBinding(PropertyIndex:=95, StringSize:=10)>
        Public Property EDIASNProcNbr() As [String]
            Get
                Return CType(GetPropertyValue("EDIASNProcNbr"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("EDIASNProcNbr", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=96, StringSize:=10)>
        Public Property EDIInvcProcNbr() As [String]
            Get
                Return CType(GetPropertyValue("EDIInvcProcNbr"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("EDIInvcProcNbr", Value)
            End Set
        End Property


        ''' <summary>
        ''' ETADate is an Integer date. Nothing here checks that it comes after ShipDatePlan or any
        ''' other date.
        ''' </summary>
        <DataBinding(PropertyIndex:=97)>
        Public Property ETADate() As Integer
            Get
                Return CType(GetPropertyValue("ETADate"), Integer)
            End Get
            Set(ByVal Value As Integer)
                SetPropertyValue("ETADate", Value)
            End Set
        End Property


        ''' <summary>
        ''' FOBID is 15 wide, the same as ShipViaID.
        ''' </summary>
        <DataBinding(PropertyIndex:=98, StringSize:=15)>
        Public Property FOBID() As [String]
            Get
                Return CType(GetPropertyValue("FOBID"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("FOBID", Value)
            End Set
        End Property


        ''' <summary>
        ''' FrtAcct is at index 99 and FrtSub at 101, with FrtCollect at 100 between them, so, as
        ''' with the Disc pair, the account and its Sub field are not adjacent.
        ''' </summary>
        <DataBinding(PropertyIndex:=99, StringSize:=10)>
        Public Property FrtAcct() As [String]
            Get
                Return CType(GetPropertyValue("FrtAcct"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("FrtAcct", Value)
            End Set
        End Property


        ''' <summary>
        ''' FrtCollect is an Int16 and reads 0 when unset.
        ''' </summary>
        <DataBinding(PropertyIndex:=100)>
        Public Property FrtCollect() As Int16
            Get
                Return CType(GetPropertyValue("FrtCollect"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("FrtCollect", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=101, StringSize:=24)>
        Public Property FrtSub() As [String]
            Get
                Return CType(GetPropertyValue("FrtSub"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("FrtSub", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=102, StringSize:=10)>
        Public Property FrtTermsID() As [String]
            Get
                Return CType(GetPropertyValue("FrtTermsID"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("FrtTermsID", Value)
            End Set
        End Property


        ''' <summary>
        ''' GeoCode and ShipGeoCode are both 10 wide. Setting one leaves the other as it was.
        ''' </summary>
        <DataBinding(PropertyIndex:=103, StringSize:=10)>
        Public Property GeoCode() As [String]
            Get
                Return CType(GetPropertyValue("GeoCode"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("GeoCode", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=104, StringSize:=10)>
        Public Property INBatNbr() As [String]
            Get
                Return CType(GetPropertyValue("INBatNbr"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("INBatNbr", Value)
            End Set
        End Property


        ''' <summary>
        ''' InvcDate is an Integer date set apart from InvcNbr. Giving an invoice number does not
        ''' stamp a date.
        ''' </summary>
        <DataBinding(PropertyIndex:=105)>
        Public Property InvcDate() As Integer
            Get
                Return CType(GetPropertyValue("InvcDate"), Integer)
            End Get
            Set(ByVal Value As Integer)
                SetPropertyValue("InvcDate", Value)
            End Set
        End Property


        ''' <summary>
        ''' InvcNbr is 15 wide. A 16-character number passes through this class one character over
        ''' its declared width.
        ''' </summary>
        <DataBinding(PropertyIndex:=106, StringSize:=15)>
        Public Property InvcNbr() As [String]
            Get
                Return CType(GetPropertyValue("InvcNbr"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("InvcNbr", Value)
            End Set
        End Property


        ''' <summary>
        ''' InvcPrint is Int16, and a stored Boolean True reads back from it as -1.
        ''' </summary>
        <DataBinding(PropertyIndex:=107)>
        Public Property InvcPrint() As Int16
            Get
                Return CType(GetPropertyValue("InvcPrint"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("InvcPrint", Value)
            End Set
        End Property


        ''' <summary>
        ''' LanguageID is 4 wide.
        ''' </summary>
        <DataBinding(PropertyIndex:=108, StringSize:=4)>
        Public Property LanguageID() As [String]
            Get
                Return CType(GetPropertyValue("LanguageID"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("LanguageID", Value)
            End Set
        End Property


        ''' <summary>
        ''' Date and time sit in two separate Integer fields, LastAppendDate and LastAppendTime.
        ''' Ordering two append moments needs both, date first.
        ''' </summary>
        <DataBinding(PropertyIndex:=109)>
        Public Property LastAppendDate() As Integer
            Get
                Return CType(GetPropertyValue("LastAppendDate"), Integer)
            End Get
            Set(ByVal Value As Integer)
                ' Setting the date does not touch LastAppendTime. A caller recording a new append
                ' moment must set both, or a later read pairs the new date with the old time.
                SetPropertyValue("LastAppendDate", Value)
            End Set
        End Property


        ''' <summary>
        ''' LastAppendTime is an Integer in its own slot, at index 110, right after LastAppendDate
        ''' at 109.
        ''' </summary>
        <DataBinding(PropertyIndex:=110)>
        Public Property LastAppendTime() As Integer
            Get
                Return CType(GetPropertyValue("LastAppendTime"), Integer)
            End Get
            Set(ByVal Value As Integer)
                SetPropertyValue("LastAppendTime", Value)
            End Set
        End Property


        ''' <summary>
        ''' LineCntr, like BoxCntr, MiscChrgCntr, PmtCntr, TotBoxes and TotPallets, is Int16 and
        ''' tops out at 32767. LineCntr + 1 at 32767 gives the Integer 32768, and storing that back
        ''' throws OverflowException. BuildLotSerCntr is Integer and has the wider range.
        ''' </summary>
        <DataBinding(PropertyIndex:=111)>
        Public Property LineCntr() As Int16
            Get
                Return CType(GetPropertyValue("LineCntr"), Int16)
            End Get
            Set(ByVal Value As Int16)
                ' The setter accepts negative counts such as -1 without complaint.
                SetPropertyValue("LineCntr", Value)
            End Set
        End Property


        ''' <summary>
        ''' LotSerialHold is an Int16 that reads 0 when nothing was stored.
        ''' </summary>
        <DataBinding(PropertyIndex:=112)>
        Public Property LotSerialHold() As Int16
            Get
                Return CType(GetPropertyValue("LotSerialHold"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("LotSerialHold", Value)
            End Set
        End Property


        ''' <summary>
        ''' LUpd_DateTime, like Crtd_DateTime, is one Integer and is written only when a caller sets
        ''' it.
        ''' </summary>
        <DataBinding(PropertyIndex:=113)>
        Public Property LUpd_DateTime() As Integer
            Get
                Return CType(GetPropertyValue("LUpd_DateTime"), Integer)
            End Get
            Set(ByVal Value As Integer)
                SetPropertyValue("LUpd_DateTime", Value)
            End Set
        End Property


        ''' <summary>
        ''' LUpd_Prog is 8 wide. A longer program name is passed on uncut.
        ''' </summary>
        <DataBinding(PropertyIndex:=114, StringSize:=8)>
        Public Property LUpd_Prog() As [String]
            Get
                Return CType(GetPropertyValue("LUpd_Prog"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("LUpd_Prog", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=115, StringSize:=10)>
        Public Property LUpd_User() As [String]
            Get
                Return CType(GetPropertyValue("LUpd_User"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("LUpd_User", Value)
            End Set
        End Property


        ''' <summary>
        ''' MarkFor is an Int16 and reads 0 when unset.
        ''' </summary>
        <DataBinding(PropertyIndex:=116)>
        Public Property MarkFor() As Int16
            Get
                Return CType(GetPropertyValue("MarkFor"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("MarkFor", Value)
            End Set
        End Property


        ''' <summary>
        ''' MiscChrgCntr is Int16, so it stops at 32767, the same as LineCntr.
        ''' </summary>
        <DataBinding(PropertyIndex:=117)>
        Public Property MiscChrgCntr() As Int16
            Get
                Return CType(GetPropertyValue("MiscChrgCntr"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("MiscChrgCntr", Value)
            End Set
        End Property


        ''' <summary>
        ''' NextFunctionClass (4 wide) and NextFunctionID (8 wide) are set separately. Neither is
        ''' read by any code in this class.
        ''' </summary>
        <DataBinding(PropertyIndex:=118, StringSize:=4)>
        Public Property NextFunctionClass() As [String]
            Get
                Return CType(GetPropertyValue("NextFunctionClass"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("NextFunctionClass", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=119, StringSize:=8)>
        Public Property NextFunctionID() As [String]
            Get
                Return CType(GetPropertyValue("NextFunctionID"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("NextFunctionID", Value)
            End Set
        End Property


        ''' <summary>
        ''' NoteID reads 0 when unset, so a missing note reference and a stored 0 look the same
        ''' through the getter.
        ''' </summary>
        <DataBinding(PropertyIndex:=120)>
        Public Property NoteID() As Integer
            Get
                Return CType(GetPropertyValue("NoteID"), Integer)
            End Get
            Set(ByVal Value As Integer)
                SetPropertyValue("NoteID", Value)
            End Set
        End Property


        ''' <summary>
        ''' OKToAppend is an Int16. Nothing in this class reads it before LastAppendDate or
        ''' LastAppendTime is written.
        ''' </summary>
        <DataBinding(PropertyIndex:=121)>
        Public Property OKToAppend() As Int16
            Get
                Return CType(GetPropertyValue("OKToAppend"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("OKToAppend", Value)
            End Set
        End Property


        ''' <summary>
        ''' OrdDate is an Integer date with no check against ShipDatePlan or InvcDate.
        ''' </summary>
        <DataBinding(PropertyIndex:=122)>
        Public Property OrdDate() As Integer
            Get
                Return CType(GetPropertyValue("OrdDate"), Integer)
            End Get
            Set(ByVal Value As Integer)
                SetPropertyValue("OrdDate", Value)
            End Set
        End Property


        ''' <summary>
        ''' OrdNbr, InvcNbr, ShipperID, BlktOrdNbr and AppliedToDocRef are all 15 wide. CustOrdNbr
        ''' and ContractNbr are 25.
        ''' </summary>
        <DataBinding(PropertyIndex:=123, StringSize:=15)>
        Public Property OrdNbr() As [String]
            Get
                ' An unset OrdNbr reads as Nothing. VB's & still joins it as "", but OrdNbr.Length
                ' would throw NullReferenceException.
                Return CType(GetPropertyValue("OrdNbr"), [String])
            End Get
            Set(ByVal Value As [String])
                ' OrdNbr is written on its own. Setting it does not touch CustOrdNbr or
                ' BlktOrdNbr.
                SetPropertyValue("OrdNbr", Value)
            End Set
        End Property


        ''' <summary>
        ''' Setting OverridePerPost does not change PerPost. Each field is a separate slot.
        ''' </summary>
        <DataBinding(PropertyIndex:=124)>
        Public Property OverridePerPost() As Int16
            Get
                Return CType(GetPropertyValue("OverridePerPost"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("OverridePerPost", Value)
            End Set
        End Property


        ''' <summary>
        ''' PackDate at index 125 and PickDate at 128 are separate Integer dates. No ordering
        ''' between them is enforced.
        ''' </summary>
        <DataBinding(PropertyIndex:=125)>
        Public Property PackDate() As Integer
            Get
                Return CType(GetPropertyValue("PackDate"), Integer)
            End Get
            Set(ByVal Value As Integer)
                SetPropertyValue("PackDate", Value)
            End Set
        End Property


        ''' <summary>
        ''' PerClosed and PerPost are both 6 wide and are set apart from each other.
        ''' </summary>
        <DataBinding(PropertyIndex:=126, StringSize:=6)>
        Public Property PerClosed() As [String]
            Get
                Return CType(GetPropertyValue("PerClosed"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("PerClosed", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=127, StringSize:=6)>
        Public Property PerPost() As [String]
            Get
                Return CType(GetPropertyValue("PerPost"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("PerPost", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=128)>
        Public Property PickDate() As Integer
            Get
                Return CType(GetPropertyValue("PickDate"), Integer)
            End Get
            Set(ByVal Value As Integer)
                SetPropertyValue("PickDate", Value)
            End Set
        End Property


        ''' <summary>
        ''' PmtCntr is Int16, separate from TotPmt, which is a Double.
        ''' </summary>
        <DataBinding(PropertyIndex:=129)>
        Public Property PmtCntr() As Int16
            Get
                Return CType(GetPropertyValue("PmtCntr"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("PmtCntr", Value)
            End Set
        End Property


        ''' <summary>
        ''' PremFrt is an Int16, and its amount PremFrtAmt is a Double at index 131. Setting the
        ''' flag does not change the amount.
        ''' </summary>
        <DataBinding(PropertyIndex:=130)>
        Public Property PremFrt() As Int16
            Get
                Return CType(GetPropertyValue("PremFrt"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("PremFrt", Value)
            End Set
        End Property


        ''' <summary>
        ''' PremFrtAmt reads 0.0 when unset, like every Double field here.
        ''' </summary>
        <DataBinding(PropertyIndex:=131)>
        Public Property PremFrtAmt() As [Double]
            Get
                Return CType(GetPropertyValue("PremFrtAmt"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("PremFrtAmt", Value)
            End Set
        End Property


        ''' <summary>
        ''' Priority is Int16 with no range check. Any value from -32768 to 32767 is passed on.
        ''' </summary>
        <DataBinding(PropertyIndex:=132)>
        Public Property Priority() As Int16
            Get
                Return CType(GetPropertyValue("Priority"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("Priority", Value)
            End Set
        End Property


        ''' <summary>
        ''' ProjectID is 16 wide, unlike the 10- and 15-wide ID fields elsewhere in this record.
        ''' </summary>
        <DataBinding(PropertyIndex:=133, StringSize:=16)>
        Public Property ProjectID() As [String]
            Get
                ' An unset ProjectID reads as Nothing, and comparing it by = with "" gives True in
                ' VB.
                Return CType(GetPropertyValue("ProjectID"), [String])
            End Get
            Set(ByVal Value As [String])
                ' A ProjectID longer than 16 characters is passed on unchanged.
                SetPropertyValue("ProjectID", Value)
            End Set
        End Property


        ''' <summary>
        ''' RelDate is an Integer date, separate from ReleaseValue at index 135.
        ''' </summary>
        <DataBinding(PropertyIndex:=134)>
        Public Property RelDate() As Integer
            Get
                Return CType(GetPropertyValue("RelDate"), Integer)
            End Get
            Set(ByVal Value As Integer)
                SetPropertyValue("RelDate", Value)
            End Set
        End Property


        ''' <summary>
        ''' ReleaseValue is a Double with no check against any total.
        ''' </summary>
        <DataBinding(PropertyIndex:=135)>
        Public Property ReleaseValue() As [Double]
            Get
                Return CType(GetPropertyValue("ReleaseValue"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("ReleaseValue", Value)
            End Set
        End Property


        ''' <summary>
        ''' RequireStepAssy and RequireStepInsp at index 137 are separate Int16 values.
        ''' </summary>
        <DataBinding(PropertyIndex:=136)>
        Public Property RequireStepAssy() As Int16
            Get
                Return CType(GetPropertyValue("RequireStepAssy"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("RequireStepAssy", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=137)>
        Public Property RequireStepInsp() As Int16
            Get
                Return CType(GetPropertyValue("RequireStepInsp"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("RequireStepInsp", Value)
            End Set
        End Property


        ''' <summary>
        ''' The S4Future slots are typed by position. 01 and 02 are String(30), 03 to 06 are Double,
        ''' 07 to 10 are Integer, and 11 and 12 are String(10). A value must go into a slot of
        ''' matching type.
        ''' </summary>
        <DataBinding(PropertyIndex:=138, StringSize:=30)>
        Public Property S4Future01() As [String]
            Get
                Return CType(GetPropertyValue("S4Future01"), [String])
            End Get
            Set(ByVal Value As [String])
                ' S4Future01 is 30 wide. A longer value still reaches SetPropertyValue, as with
                ' every text field here.
                SetPropertyValue("S4Future01", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=139, StringSize:=30)>
        Public Property S4Future02() As [String]
            Get
                Return CType(GetPropertyValue("S4Future02"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("S4Future02", Value)
            End Set
        End Property


        ''' <summary>
        ''' S4Future03 is a Double, so assigning text to it in code that allows implicit conversion
        ''' goes through CDbl and throws InvalidCastException on non-numeric text.
        ''' </summary>
        <DataBinding(PropertyIndex:=140)>
        Public Property S4Future03() As [Double]
            Get
                Return CType(GetPropertyValue("S4Future03"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("S4Future03", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=141)>
        Public Property S4Future04() As [Double]
            Get
                Return CType(GetPropertyValue("S4Future04"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("S4Future04", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=142)>
        Public Property S4Future05() As [Double]
            Get
                Return CType(GetPropertyValue("S4Future05"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("S4Future05", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=143)>
        Public Property S4Future06() As [Double]
            Get
                Return CType(GetPropertyValue("S4Future06"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("S4Future06", Value)
            End Set
        End Property


        ''' <summary>
        ''' S4Future07 is an Integer. An assigned Double such as 2.5 becomes 2 by rounding half to
        ''' even.
        ''' </summary>
        <DataBinding(PropertyIndex:=144)>
        Public Property S4Future07() As Integer
            Get
                Return CType(GetPropertyValue("S4Future07"), Integer)
            End Get
            Set(ByVal Value As Integer)
                SetPropertyValue("S4Future07", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=145)>
        Public Property S4Future08() As Integer
            Get
                Return CType(GetPropertyValue("S4Future08"), Integer)
            End Get
            Set(ByVal Value As Integer)
                SetPropertyValue("S4Future08", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=146)>
        Public Property S4Future09() As Integer
            Get
                Return CType(GetPropertyValue("S4Future09"), Integer)
            End Get
            Set(ByVal Value As Integer)
                SetPropertyValue("S4Future09", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=147)>
        Public Property S4Future10() As Integer
            Get
                Return CType(GetPropertyValue("S4Future10"), Integer)
            End Get
            Set(ByVal Value As Integer)
                SetPropertyValue("S4Future10", Value)
            End Set
        End Property


        ''' <summary>
        ''' S4Future11 and S4Future12 are 10 wide, a third of the 30 of S4Future01 and S4Future02.
        ''' </summary>
        <DataBinding(PropertyIndex:=148, StringSize:=10)>
        Public Property S4Future11() As [String]
            Get
                Return CType(GetPropertyValue("S4Future11"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("S4Future11", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=149, StringSize:=10)>
        Public Property S4Future12() As [String]
            Get
                Return CType(GetPropertyValue("S4Future12"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("S4Future12", Value)
            End Set
        End Property


        ''' <summary>
        ''' SellingSiteID, ShipSiteID and SiteID are all 10 wide and independent. Setting one copies
        ''' nothing into the others.
        ''' </summary>
        <DataBinding(PropertyIndex:=150, StringSize:=10)>
        Public Property SellingSiteID() As [String]
            Get
                Return CType(GetPropertyValue("SellingSiteID"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("SellingSiteID", Value)
            End Set
        End Property


        ''' <summary>
        ''' ShipAddr1 and ShipAddr2 are both 60 wide. An unset line reads as Nothing.
        ''' </summary>
        <DataBinding(PropertyIndex:=151, StringSize:=60)>
        Public Property ShipAddr1() As [String]
            Get
                Return CType(GetPropertyValue("ShipAddr1"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("ShipAddr1", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=152, StringSize:=60)>
        Public Property ShipAddr2() As [String]
            Get
                Return CType(GetPropertyValue("ShipAddr2"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("ShipAddr2", Value)
            End Set
        End Property


        ''' <summary>
        ''' ShipAddrID and ShiptoID are both 10 wide and set separately.
        ''' </summary>
        <DataBinding(PropertyIndex:=153, StringSize:=10)>
        Public Property ShipAddrID() As [String]
            Get
                Return CType(GetPropertyValue("ShipAddrID"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("ShipAddrID", Value)
            End Set
        End Property


        ''' <summary>
        ''' ShipAddrSpecial is Int16, matching BillAddrSpecial, and reads 0 when unset.
        ''' </summary>
        <DataBinding(PropertyIndex:=154)>
        Public Property ShipAddrSpecial() As Int16
            Get
                Return CType(GetPropertyValue("ShipAddrSpecial"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("ShipAddrSpecial", Value)
            End Set
        End Property


        ''' <summary>
        ''' ShipAttn, ShipCity and ShipPhone are each 30 wide.
        ''' </summary>
        <DataBinding(PropertyIndex:=155, StringSize:=30)>
        Public Property ShipAttn() As [String]
            Get
                Return CType(GetPropertyValue("ShipAttn"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("ShipAttn", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=156, StringSize:=30)>
        Public Property ShipCity() As [String]
            Get
                Return CType(GetPropertyValue("ShipCity"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("ShipCity", Value)
            End Set
        End Property


        ''' <summary>
        ''' ShipCmplt is an Int16, and a stored True reads back from it as -1.
        ''' </summary>
        <DataBinding(PropertyIndex:=157)>
        Public Property ShipCmplt() As Int16
            Get
                Return CType(GetPropertyValue("ShipCmplt"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("ShipCmplt", Value)
            End Set
        End Property


        ''' <summary>
        ''' ShipCountry and ShipState are 3 wide, like the Bill fields.
        ''' </summary>
        <DataBinding(PropertyIndex:=158, StringSize:=3)>
        Public Property ShipCountry() As [String]
            Get
                Return CType(GetPropertyValue("ShipCountry"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("ShipCountry", Value)
            End Set
        End Property


        ''' <summary>
        ''' ShipCustID is 15 wide and is not filled from CustID in this class.
        ''' </summary>
        <DataBinding(PropertyIndex:=159, StringSize:=15)>
        Public Property ShipCustID() As [String]
            Get
                Return CType(GetPropertyValue("ShipCustID"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("ShipCustID", Value)
            End Set
        End Property


        ''' <summary>
        ''' ShipDateAct at index 160 and ShipDatePlan at 161 are separate Integers. Setting the
        ''' actual date leaves the planned one unchanged.
        ''' </summary>
        <DataBinding(PropertyIndex:=160)>
        Public Property ShipDateAct() As Integer
            Get
                Return CType(GetPropertyValue("ShipDateAct"), Integer)
            End Get
            Set(ByVal Value As Integer)
                SetPropertyValue("ShipDateAct", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=161)>
        Public Property ShipDatePlan() As Integer
            Get
                Return CType(GetPropertyValue("ShipDatePlan"), Integer)
            End Get
            Set(ByVal Value As Integer)
                SetPropertyValue("ShipDatePlan", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=162, StringSize:=10)>
        Public Property ShipGeoCode() As [String]
            Get
                Return CType(GetPropertyValue("ShipGeoCode"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("ShipGeoCode", Value)
            End Set
        End Property


        ''' <summary>
        ''' ShipName is 60 wide, the same as BillName.
        ''' </summary>
        <DataBinding(PropertyIndex:=163, StringSize:=60)>
        Public Property ShipName() As [String]
            Get
                Return CType(GetPropertyValue("ShipName"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("ShipName", Value)
            End Set
        End Property


        ''' <summary>
        ''' ShipperID is 15 wide.
        ''' </summary>
        <DataBinding(PropertyIndex:=164, StringSize:=15)>
        Public Property ShipperID() As [String]
            Get
                Return CType(GetPropertyValue("ShipperID"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("ShipperID", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=165, StringSize:=30)>
        Public Property ShipPhone() As [String]
            Get
                Return CType(GetPropertyValue("ShipPhone"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("ShipPhone", Value)
            End Set
        End Property


        ''' <summary>
        ''' ShippingConfirmed and ShippingManifested at index 167 are independent Int16 values.
        ''' </summary>
        <DataBinding(PropertyIndex:=166)>
        Public Property ShippingConfirmed() As Int16
            Get
                Return CType(GetPropertyValue("ShippingConfirmed"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("ShippingConfirmed", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=167)>
        Public Property ShippingManifested() As Int16
            Get
                Return CType(GetPropertyValue("ShippingManifested"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("ShippingManifested", Value)
            End Set
        End Property


        ''' <summary>
        ''' ShipRegisterID is 10 wide. Nothing in this class copies it to or from
        ''' AccrShipRegisterID.
        ''' </summary>
        <DataBinding(PropertyIndex:=168, StringSize:=10)>
        Public Property ShipRegisterID() As [String]
            Get
                Return CType(GetPropertyValue("ShipRegisterID"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("ShipRegisterID", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=169, StringSize:=10)>
        Public Property ShipSiteID() As [String]
            Get
                Return CType(GetPropertyValue("ShipSiteID"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("ShipSiteID", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=170, StringSize:=3)>
        Public Property ShipState() As [String]
            Get
                Return CType(GetPropertyValue("ShipState"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("ShipState", Value)
            End Set
        End Property


        ''' <summary>
        ''' ShiptoID is 10 wide, and ShiptoType at index 172 is a one-character String set
        ''' separately.
        ''' </summary>
        <DataBinding(PropertyIndex:=171, StringSize:=10)>
        Public Property ShiptoID() As [String]
            Get
                Return CType(GetPropertyValue("ShiptoID"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("ShiptoID", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=172, StringSize:=1)>
        Public Property ShiptoType() As [String]
            Get
                Return CType(GetPropertyValue("ShiptoType"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("ShiptoType", Value)
            End Set
        End Property


        ''' <summary>
        ''' ShipVendAddrID (10 wide) and ShipVendID (15 wide) are independent of each other.
        ''' </summary>
        <DataBinding(PropertyIndex:=173, StringSize:=10)>
        Public Property ShipVendAddrID() As [String]
            Get
                Return CType(GetPropertyValue("ShipVendAddrID"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("ShipVendAddrID", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=174, StringSize:=15)>
        Public Property ShipVendID() As [String]
            Get
                Return CType(GetPropertyValue("ShipVendID"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("ShipVendID", Value)
            End Set
        End Property


        ''' <summary>
        ''' ShipViaID is 15 wide.
        ''' </summary>
        <DataBinding(PropertyIndex:=175, StringSize:=15)>
        Public Property ShipViaID() As [String]
            Get
                Return CType(GetPropertyValue("ShipViaID"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("ShipViaID", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=176, StringSize:=10)>
        Public Property ShipZip() As [String]
            Get
                Return CType(GetPropertyValue("ShipZip"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("ShipZip", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=177, StringSize:=10)>
        Public Property SiteID() As [String]
            Get
                Return CType(GetPropertyValue("SiteID"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("SiteID", Value)
            End Set
        End Property


        ''' <summary>
        ''' SlsperID is 10 wide.
        ''' </summary>
        <DataBinding(PropertyIndex:=178, StringSize:=10)>
        Public Property SlsperID() As [String]
            Get
                Return CType(GetPropertyValue("SlsperID"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("SlsperID", Value)
            End Set
        End Property


        ''' <summary>
        ''' SOTypeID is 4 wide.
        ''' </summary>
        <DataBinding(PropertyIndex:=179, StringSize:=4)>
        Public Property SOTypeID() As [String]
            Get
                Return CType(GetPropertyValue("SOTypeID"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("SOTypeID", Value)
            End Set
        End Property


        ''' <summary>
        ''' Status is a one-character String. A stored "AB" reads back as "AB", so a Select Case on
        ''' Status must allow for values it does not list.
        ''' </summary>
        <DataBinding(PropertyIndex:=180, StringSize:=1)>
        Public Property Status() As [String]
            Get
                Return CType(GetPropertyValue("Status"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("Status", Value)
            End Set
        End Property


        ''' <summary>
        ''' TaxID00 through TaxID03 are four separate 10-wide slots at indices 181 to 184. Nothing
        ''' here shifts values between them.
        ''' </summary>
        <DataBinding(PropertyIndex:=181, StringSize:=10)>
        Public Property TaxID00() As [String]
            Get
                Return CType(GetPropertyValue("TaxID00"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("TaxID00", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=182, StringSize:=10)>
        Public Property TaxID01() As [String]
            Get
                Return CType(GetPropertyValue("TaxID01"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("TaxID01", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=183, StringSize:=10)>
        Public Property TaxID02() As [String]
            Get
                Return CType(GetPropertyValue("TaxID02"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("TaxID02", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=184, StringSize:=10)>
        Public Property TaxID03() As [String]
            Get
                Return CType(GetPropertyValue("TaxID03"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("TaxID03", Value)
            End Set
        End Property


        ''' <summary>
        ''' TermsID is 2 wide, while FrtTermsID is 10. A value from FrtTermsID fits TermsID's
        ''' declared width only if it is 2 characters or fewer.
        ''' </summary>
        <DataBinding(PropertyIndex:=185, StringSize:=2)>
        Public Property TermsID() As [String]
            Get
                ' TermsID reads as Nothing when unset, like every text field in this record.
                Return CType(GetPropertyValue("TermsID"), [String])
            End Get
            Set(ByVal Value As [String])
                ' A value longer than 2 characters, such as one taken from FrtTermsID, passes on
                ' uncut.
                SetPropertyValue("TermsID", Value)
            End Set
        End Property


        ''' <summary>
        ''' TotBoxes is Int16, separate from BoxCntr at index 38.
        ''' </summary>
        <DataBinding(PropertyIndex:=186)>
        Public Property TotBoxes() As Int16
            Get
                Return CType(GetPropertyValue("TotBoxes"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("TotBoxes", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=187)>
        Public Property TotCommCost() As [Double]
            Get
                Return CType(GetPropertyValue("TotCommCost"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("TotCommCost", Value)
            End Set
        End Property


        ''' <summary>
        ''' TotCost is not worked out from BuildTotalCost or TotCommCost in this class.
        ''' </summary>
        <DataBinding(PropertyIndex:=188)>
        Public Property TotCost() As [Double]
            Get
                Return CType(GetPropertyValue("TotCost"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("TotCost", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=189)>
        Public Property TotFrtCost() As [Double]
            Get
                Return CType(GetPropertyValue("TotFrtCost"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("TotFrtCost", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=190)>
        Public Property TotFrtInvc() As [Double]
            Get
                Return CType(GetPropertyValue("TotFrtInvc"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("TotFrtInvc", Value)
            End Set
        End Property


        ''' <summary>
        ''' TotInvc holds only what a caller writes. No sum of TotMerch, TotFrtInvc, TotMisc or
        ''' TotTax is formed here.
        ''' </summary>
        <DataBinding(PropertyIndex:=191)>
        Public Property TotInvc() As [Double]
            Get
                Return CType(GetPropertyValue("TotInvc"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("TotInvc", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=192)>
        Public Property TotLineDisc() As [Double]
            Get
                Return CType(GetPropertyValue("TotLineDisc"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("TotLineDisc", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=193)>
        Public Property TotMerch() As [Double]
            Get
                Return CType(GetPropertyValue("TotMerch"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("TotMerch", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=194)>
        Public Property TotMisc() As [Double]
            Get
                Return CType(GetPropertyValue("TotMisc"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("TotMisc", Value)
            End Set
        End Property


        ''' <summary>
        ''' TotPallets is Int16, so it stops at 32767.
        ''' </summary>
        <DataBinding(PropertyIndex:=195)>
        Public Property TotPallets() As Int16
            Get
                Return CType(GetPropertyValue("TotPallets"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("TotPallets", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=196)>
        Public Property TotPmt() As [Double]
            Get
                Return CType(GetPropertyValue("TotPmt"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("TotPmt", Value)
            End Set
        End Property


        ''' <summary>
        ''' TotShipWght is a Double with no range check, so a negative weight passes as given.
        ''' </summary>
        <DataBinding(PropertyIndex:=197)>
        Public Property TotShipWght() As [Double]
            Get
                Return CType(GetPropertyValue("TotShipWght"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("TotShipWght", Value)
            End Set
        End Property


        ''' <summary>
        ''' TotTax and TotTxbl at index 199 are separate Doubles, and no tax is worked out from them
        ''' here.
        ''' </summary>
        <DataBinding(PropertyIndex:=198)>
        Public Property TotTax() As [Double]
            Get
                Return CType(GetPropertyValue("TotTax"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("TotTax", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=199)>
        Public Property TotTxbl() As [Double]
            Get
                Return CType(GetPropertyValue("TotTxbl"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("TotTxbl", Value)
            End Set
        End Property


        ''' <summary>
        ''' TrackingNbr is 25 wide, the same as CustOrdNbr and ContractNbr.
        ''' </summary>
        <DataBinding(PropertyIndex:=200, StringSize:=25)>
        Public Property TrackingNbr() As [String]
            Get
                Return CType(GetPropertyValue("TrackingNbr"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("TrackingNbr", Value)
            End Set
        End Property


        ''' <summary>
        ''' TransitTime is Int16 with no range check.
        ''' </summary>
        <DataBinding(PropertyIndex:=201)>
        Public Property TransitTime() As Int16
            Get
                Return CType(GetPropertyValue("TransitTime"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("TransitTime", Value)
            End Set
        End Property


        ''' <summary>
        ''' The User slots are typed by position too. User1 to User4 are String(30), User5 and User6
        ''' are Double, User7 and User8 are String(10), and User9 and User10 are Integer.
        ''' </summary>
        <DataBinding(PropertyIndex:=202, StringSize:=30)>
        Public Property User1() As [String]
            Get
                Return CType(GetPropertyValue("User1"), [String])
            End Get
            Set(ByVal Value As [String])
                ' User1 is 30 wide, and a longer value is passed on uncut.
                SetPropertyValue("User1", Value)
            End Set
        End Property


        ''' <summary>
        ''' User10 sits at index 203, between User1 and User2. The indices follow the text order of
        ''' the names, and "User10" sorts before "User2". Keep this in mind when matching a field to
        ''' its index by its number suffix.
        ''' </summary>
        <DataBinding(PropertyIndex:=203)>
        Public Property User10() As Integer
            Get
                Return CType(GetPropertyValue("User10"), Integer)
            End Get
            Set(ByVal Value As Integer)
                ' User10 is an Integer. A stored Double 3.5 reads back as 4, by CType rounding
                ' half to even.
                SetPropertyValue("User10", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=204, StringSize:=30)>
        Public Property User2() As [String]
            Get
                Return CType(GetPropertyValue("User2"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("User2", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=205, StringSize:=30)>
        Public Property User3() As [String]
            Get
                Return CType(GetPropertyValue("User3"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("User3", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=206, StringSize:=30)>
        Public Property User4() As [String]
            Get
                Return CType(GetPropertyValue("User4"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("User4", Value)
            End Set
        End Property


        ''' <summary>
        ''' User5 is a Double that reads 0.0 when unset.
        ''' </summary>
        <DataBinding(PropertyIndex:=207)>
        Public Property User5() As [Double]
            Get
                Return CType(GetPropertyValue("User5"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("User5", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=208)>
        Public Property User6() As [Double]
            Get
                Return CType(GetPropertyValue("User6"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("User6", Value)
            End Set
        End Property


        ''' <summary>
        ''' User7 is 10 wide, a third of the width of User1 through User4.
        ''' </summary>
        <DataBinding(PropertyIndex:=209, StringSize:=10)>
        Public Property User7() As [String]
            Get
                Return CType(GetPropertyValue("User7"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("User7", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=210, StringSize:=10)>
        Public Property User8() As [String]
            Get
                Return CType(GetPropertyValue("User8"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("User8", Value)
            End Set
        End Property


        ''' <summary>
        ''' User9 is an Integer that reads 0 when unset.
        ''' </summary>
        <DataBinding(PropertyIndex:=211)>
        Public Property User9() As Integer
            Get
                Return CType(GetPropertyValue("User9"), Integer)
            End Get
            Set(ByVal Value As Integer)
                SetPropertyValue("User9", Value)
            End Set
        End Property


        ''' <summary>
        ''' WeekendDelivery is Int16, and a stored True reads back from it as -1.
        ''' </summary>
        <DataBinding(PropertyIndex:=212)>
        Public Property WeekendDelivery() As Int16
            Get
                Return CType(GetPropertyValue("WeekendDelivery"), Int16)
            End Get
            Set(ByVal Value As Int16)
                SetPropertyValue("WeekendDelivery", Value)
            End Set
        End Property


        ''' <summary>
        ''' WholeOrdDisc is a Double kept apart from CuryWholeOrdDisc.
        ''' </summary>
        <DataBinding(PropertyIndex:=213)>
        Public Property WholeOrdDisc() As [Double]
            Get
                Return CType(GetPropertyValue("WholeOrdDisc"), [Double])
            End Get
            Set(ByVal Value As [Double])
                SetPropertyValue("WholeOrdDisc", Value)
            End Set
        End Property


        ''' <summary>
        ''' WorkflowID is an Integer, and WorkflowStatus at index 215 is a one-character String.
        ''' They are set separately.
        ''' </summary>
        <DataBinding(PropertyIndex:=214)>
        Public Property WorkflowID() As Integer
            Get
                Return CType(GetPropertyValue("WorkflowID"), Integer)
            End Get
            Set(ByVal Value As Integer)
                SetPropertyValue("WorkflowID", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=215, StringSize:=1)>
        Public Property WorkflowStatus() As [String]
            Get
                Return CType(GetPropertyValue("WorkflowStatus"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("WorkflowStatus", Value)
            End Set
        End Property


        ''' <summary>
        ''' WSID and WSID01 at index 217 are both Integer, like ASID and ASID01.
        ''' </summary>
        <DataBinding(PropertyIndex:=216)>
        Public Property WSID() As Integer
            Get
                Return CType(GetPropertyValue("WSID"), Integer)
            End Get
            Set(ByVal Value As Integer)
                SetPropertyValue("WSID", Value)
            End Set
        End Property


        <DataBinding(PropertyIndex:=217)>
        Public Property WSID01() As Integer
            Get
                Return CType(GetPropertyValue("WSID01"), Integer)
            End Get
            Set(ByVal Value As Integer)
                SetPropertyValue("WSID01", Value)
            End Set
        End Property


        ''' <summary>
        ''' Zone is 6 wide and sits at index 218, the last index.
        ''' </summary>
        <DataBinding(PropertyIndex:=218, StringSize:=6)>
        Public Property Zone() As [String]
            Get
                Return CType(GetPropertyValue("Zone"), [String])
            End Get
            Set(ByVal Value As [String])
                SetPropertyValue("Zone", Value)
            End Set
        End Property

    End Class 'xsoshipheader

#End Region
End Module
