Imports DevExpress.Xpo

Namespace Data.Objects
''' <summary>
''' An order of materials from a supplier.
''' </summary>
Public Class PurchaseOrder
    Inherits BaseObject

    ''' <summary>
    ''' Defines the stored records for ordering materials from a supplier: an order header, its line
    ''' items and the supplier record. The bill-to and ship-to details are plain strings on the
    ''' order itself, separate from Supplier's own fields. Every writable property stores through
    ''' SetPropertyValue, so XPO sees each change and saves it with the session that built the
    ''' object. Lines join an order through the paired "PurchaseOrder-Materials" association, so
    ''' setting a line's PurchaseOrder is what places it in that order's Materials. Line totals and
    ''' the creator's name are computed on each read and never stored.
    ''' </summary>
    Private fSupplier As Supplier
    Private fCreatedBy As User
    Private fCreatedOn As DateTime
    Private fBillToCompany As String
    Private fBillToABN As String
    Private fBillToAddress1 As String
    Private fBillToAddress2 As String
    Private fBillToAddress3 As String
    Private fBillToPhone As String
    Private fBillToFax As String
    Private fShipToCompany As String
    Private fShipToContact As String
    Private fShipToAddress1 As String
    Private fShipToAddress2 As String
    Private fShipToAddress3 As String
    Private fShipToPhone As String

    ''' <summary>
    ''' The session passed here loads, tracks and saves the object. Any object assigned to one of
    ''' its reference properties must come from the same session.
    ''' </summary>
    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub

    Public Property Supplier As Supplier
        Get
            Return fSupplier
        End Get
        Set(ByVal value As Supplier)
            ' The first argument must match the property name exactly, because SetPropertyValue
            ' assigns the field and raises the change under that name. There is no association
            ' attribute on this reference, so it is one-way and a Supplier has no collection of
            ' its orders.
            SetPropertyValue("Supplier", fSupplier, value)
        End Set
    End Property

    Public Property CreatedBy As User
        Get
            Return fCreatedBy
        End Get
        Set(ByVal value As User)
            SetPropertyValue("CreatedBy", fCreatedBy, value)
        End Set
    End Property

    ''' <summary>
    ''' CreatedOn is a plain DateTime, so an order that never sets it keeps DateTime.MinValue rather
    ''' than an empty value.
    ''' </summary>
    Public Property CreatedOn As DateTime
        Get
            Return fCreatedOn
        End Get
        Set(ByVal value As DateTime)
            SetPropertyValue("CreatedOn", fCreatedOn, value)
        End Set
    End Property

    ''' <summary>
    ''' The bill-to block has a fax line but no contact line. None of its fields is required by this
    ''' class.
    ''' </summary>
    Public Property BillToCompany As String
        Get
            Return fBillToCompany
        End Get
        Set(ByVal value As String)
            SetPropertyValue("BillToCompany", fBillToCompany, value)
        End Set
    End Property

    Public Property BillToABN As String
        Get
            Return fBillToABN
        End Get
        Set(ByVal value As String)
            SetPropertyValue("BillToABN", fBillToABN, value)
        End Set
    End Property

    Public Property BillToAddress1 As String
        Get
            Return fBillToAddress1
        End Get
        Set(ByVal value As String)
            SetPropertyValue("BillToAddress1", fBillToAddress1, value)
        End Set
    End Property

    Public Property BillToAddress2 As String
        Get
            Return fBillToAddress2
        End Get
        Set(ByVal value As String)
            SetPropertyValue("BillToAddress2", fBillToAddress2, value)
        End Set
    End Property

    Public Property BillToAddress3 As String
        Get
            Return fBillToAddress3
        End Get
        Set(ByVal value As String)
            SetPropertyValue("BillToAddress3", fBillToAddress3, value)
        End Set
    End Property

    Public Property BillToPhone As String
        Get
            Return fBillToPhone
        End Get
        Set(ByVal value As String)
            SetPropertyValue("BillToPhone", fBillToPhone, value)
        End Set
    End Property

    Public Property BillToFax As String
        Get
            Return fBillToFax
        End Get
        Set(ByVal value As String)
            SetPropertyValue("BillToFax", fBillToFax, value)
        End Set
    End Property

    ''' <summary>
    ''' The ship-to block has a contact line but no fax, the reverse of the bill-to block. Each
    ''' string is independent and may stay Nothing.
    ''' </summary>
    Public Property ShipToCompany As String
        Get
            Return fShipToCompany
        End Get
        Set(ByVal value As String)
            SetPropertyValue("ShipToCompany", fShipToCompany, value)
        End Set
    End Property

    Public Property ShipToContact As String
        Get
            Return fShipToContact
        End Get
        Set(ByVal value As String)
            SetPropertyValue("ShipToContact", fShipToContact, value)
        End Set
    End Property

    Public Property ShipToAddress1 As String
        Get
            Return fShipToAddress1
        End Get
        Set(ByVal value As String)
            SetPropertyValue("ShipToAddress1", fShipToAddress1, value)
        End Set
    End Property

    Public Property ShipToAddress2 As String
        Get
            Return fShipToAddress2
        End Get
        Set(ByVal value As String)
            SetPropertyValue("ShipToAddress2", fShipToAddress2, value)
        End Set
    End Property

    Public Property ShipToAddress3 As String
        Get
            Return fShipToAddress3
        End Get
        Set(ByVal value As String)
            SetPropertyValue("ShipToAddress3", fShipToAddress3, value)
        End Set
    End Property

    Public Property ShipToPhone As String
        Get
            Return fShipToPhone
        End Get
        Set(ByVal value As String)
            SetPropertyValue("ShipToPhone", fShipToPhone, value)
        End Set
    End Property

    ''' <summary>
    ''' The association name pairs this collection with PurchaseOrderMaterial.PurchaseOrder. Both
    ''' attributes must carry the identical string for XPO to link the two ends.
    ''' </summary>
    <Association("PurchaseOrder-Materials")>
    Public ReadOnly Property Materials As XPCollection(Of PurchaseOrderMaterial)
        Get
            ' GetCollection yields the lines whose PurchaseOrder points at this order, and the
            ' name passed must match this property. Adding a line here sets that line's
            ' PurchaseOrder, and setting the line's reference adds it here.
            Return GetCollection(Of PurchaseOrderMaterial)("Materials")
        End Get
    End Property

    ''' <summary>
    ''' The full name of the user who created the order.
    ''' </summary>
    <NonPersistent>
    Public ReadOnly Property CreatedByFullName As String
        Get
            ' An order with no creator yields Nothing here rather than raising a
            ' NullReferenceException on CreatedBy.
            If CreatedBy Is Nothing Then Return Nothing
            ' Marked NonPersistent, so it gets no column and is read from the current CreatedBy
            ' each time.
            Return CreatedBy.Fullname
        End Get
    End Property
End Class

''' <summary>
''' A single ordered line. Its quantity and unit cost give TotalCostPrice, while TaxRate is stored
''' alongside but not applied by this class.
''' </summary>
Public Class PurchaseOrderMaterial
    Inherits BaseObject

    Private fPurchaseOrder As PurchaseOrder
    Private fDescription As String
    Private fPartCode As String
    ''' <summary>
    ''' Quantity is Decimal, so fractional amounts such as 2.5 can be ordered.
    ''' </summary>
    Private fQuantityOrdered As Decimal
    Private fUnitCostPrice As Decimal
    Private fTaxRate As Decimal

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub

    ''' <summary>
    ''' This is the reference end of the "PurchaseOrder-Materials" pair. Setting it to an order
    ''' moves the line into that order's Materials, and setting it to Nothing takes the line out.
    ''' </summary>
    <Association("PurchaseOrder-Materials")>
    Public Property PurchaseOrder As PurchaseOrder
        Get
            Return fPurchaseOrder
        End Get
        Set(ByVal value As PurchaseOrder)
            SetPropertyValue("PurchaseOrder", fPurchaseOrder, value)
        End Set
    End Property

    Public Property Description As String
        Get
            Return fDescription
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Description", fDescription, value)
        End Set
    End Property

    Public Property PartCode As String
        Get
            Return fPartCode
        End Get
        Set(ByVal value As String)
            SetPropertyValue("PartCode", fPartCode, value)
        End Set
    End Property

    Public Property QuantityOrdered As Decimal
        Get
            Return fQuantityOrdered
        End Get
        Set(ByVal value As Decimal)
            SetPropertyValue("QuantityOrdered", fQuantityOrdered, value)
        End Set
    End Property

    Public Property UnitCostPrice As Decimal
        Get
            Return fUnitCostPrice
        End Get
        Set(ByVal value As Decimal)
            SetPropertyValue("UnitCostPrice", fUnitCostPrice, value)
        End Set
    End Property

    Public Property TaxRate As Decimal
        Get
            Return fTaxRate
        End Get
        Set(ByVal value As Decimal)
            SetPropertyValue("TaxRate", fTaxRate, value)
        End Set
    End Property

    <NonPersistent>
    Public ReadOnly Property TotalCostPrice As Decimal
        Get
            ' For example, 4 ordered at 12.50 gives 50.00. TaxRate is not included, so a 10 rate
            ' still gives 50.00. Values near Decimal's limit raise OverflowException, and the
            ' result is recomputed on every read.
            Return QuantityOrdered * UnitCostPrice
        End Get
    End Property
End Class

''' <summary>
''' A supplier's contact and address details. PurchaseOrder refers to it one-way, and its fields are
''' not copied onto an order by this class.
''' </summary>
Public Class Supplier
    Inherits BaseObject

    Private fCompany As String
    Private fContact As String
    Private fAddress As String
    Private fAddress2 As String
    Private fAddress3 As String
    Private fPhone As String
    Private fFax As String

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub

    Public Property Company As String
        Get
            Return fCompany
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Company", fCompany, value)
        End Set
    End Property

    Public Property Contact As String
        Get
            Return fContact
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Contact", fContact, value)
        End Set
    End Property

    ''' <summary>
    ''' Address holds the first line, and Address2 and Address3 follow it as independent strings.
    ''' </summary>
    Public Property Address As String
        Get
            Return fAddress
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Address", fAddress, value)
        End Set
    End Property

    Public Property Address2 As String
        Get
            Return fAddress2
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Address2", fAddress2, value)
        End Set
    End Property

    Public Property Address3 As String
        Get
            Return fAddress3
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Address3", fAddress3, value)
        End Set
    End Property

    Public Property Phone As String
        Get
            Return fPhone
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Phone", fPhone, value)
        End Set
    End Property

    Public Property Fax As String
        Get
            Return fFax
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Fax", fFax, value)
        End Set
    End Property
End Class
End Namespace
