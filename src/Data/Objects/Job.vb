Imports DevExpress.Xpo

Namespace Data.Objects
''' <summary>
''' A service job for a client, with its billed lines (actions, materials, expenses), notes and
''' work items.
''' </summary>
Public Class Job
    Inherits BaseObject

    ''' <summary>
    ''' References to other persistent objects are stored by XPO as the keys of those objects and
    ''' may be Nothing. This covers the category, the two clients, the dealer, the sale, the
    ''' contract and the three users.
    ''' </summary>
    Private fCategory As JobCategory
    Private fClient As Entity
    ''' <summary>
    ''' Client and BillTo are separate Entity references, so a job can be billed to a different
    ''' client than the one served. Nothing in this class sets BillTo from Client.
    ''' </summary>
    Private fBillTo As Entity
    Private fDealer As Dealer
    Private fSale As Sale
    Private fServiceContract As ServiceContract
    ''' <summary>
    ''' These DateTime fields are value types, so an unset date reads back as DateTime.MinValue
    ''' rather than Nothing.
    ''' </summary>
    Private fCallDate As DateTime
    Private fRequiredBy As DateTime
    Private fCurrentETA As DateTime
    ''' <summary>
    ''' The client and vendor contact fields are free-text strings copied onto the job. They are not
    ''' links to Entity records, so editing a client does not change them.
    ''' </summary>
    Private fClientReference As String
    Private fClientContact As String
    Private fClientPhone As String
    Private fClientAltPhone As String
    Private fClient2Contact As String
    Private fClient2Phone As String
    Private fClient2AltPhone As String
    Private fVendorReference As String
    Private fVendorContact As String
    Private fVendorContactPhone As String
    Private fVendorContactAltPhone As String
    ''' <summary>
    ''' The three User references are independent and may all point at the same user.
    ''' </summary>
    Private fCreatedBy As User
    Private fSalePerson As User
    Private fTechnicianAssigned As User
    ''' <summary>
    ''' TaxRate is stored on the job alone. The two totals below are built only from quantities and
    ''' unit prices and never use it, so they are amounts before tax.
    ''' </summary>
    Private fTaxRate As Decimal

    ''' <summary>
    ''' XPO calls this when loading a job, and callers use it to create one. The session passed owns
    ''' the job and saves it on commit.
    ''' </summary>
    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub

    Public Property Category As JobCategory
        Get
            Return fCategory
        End Get
        Set(ByVal value As JobCategory)
            ' SetPropertyValue records a change only when the new value differs. For example,
            ' assigning the same category again leaves the job unmodified. The name string must
            ' match the property name.
            SetPropertyValue("Category", fCategory, value)
        End Set
    End Property

    Public Property Client As Entity
        Get
            Return fClient
        End Get
        Set(ByVal value As Entity)
            SetPropertyValue("Client", fClient, value)
        End Set
    End Property

    Public Property BillTo As Entity
        Get
            Return fBillTo
        End Get
        Set(ByVal value As Entity)
            SetPropertyValue("BillTo", fBillTo, value)
        End Set
    End Property

    Public Property Dealer As Dealer
        Get
            Return fDealer
        End Get
        Set(ByVal value As Dealer)
            SetPropertyValue("Dealer", fDealer, value)
        End Set
    End Property

    ''' <summary>
    ''' Sale is a plain reference. The sale side has no association back to the job here, so a sale
    ''' cannot list its jobs through this link.
    ''' </summary>
    Public Property Sale As Sale
        Get
            Return fSale
        End Get
        Set(ByVal value As Sale)
            SetPropertyValue("Sale", fSale, value)
        End Set
    End Property

    ''' <summary>
    ''' Several jobs may refer to the same contract, since this is a one-way reference with no
    ''' association.
    ''' </summary>
    Public Property ServiceContract As ServiceContract
        Get
            Return fServiceContract
        End Get
        Set(ByVal value As ServiceContract)
            SetPropertyValue("ServiceContract", fServiceContract, value)
        End Set
    End Property

    Public Property CallDate As DateTime
        Get
            Return fCallDate
        End Get
        Set(ByVal value As DateTime)
            SetPropertyValue("CallDate", fCallDate, value)
        End Set
    End Property

    Public Property RequiredBy As DateTime
        Get
            Return fRequiredBy
        End Get
        Set(ByVal value As DateTime)
            SetPropertyValue("RequiredBy", fRequiredBy, value)
        End Set
    End Property

    Public Property CurrentETA As DateTime
        Get
            Return fCurrentETA
        End Get
        Set(ByVal value As DateTime)
            SetPropertyValue("CurrentETA", fCurrentETA, value)
        End Set
    End Property

    Public Property ClientReference As String
        Get
            Return fClientReference
        End Get
        Set(ByVal value As String)
            SetPropertyValue("ClientReference", fClientReference, value)
        End Set
    End Property

    Public Property ClientContact As String
        Get
            Return fClientContact
        End Get
        Set(ByVal value As String)
            SetPropertyValue("ClientContact", fClientContact, value)
        End Set
    End Property

    Public Property ClientPhone As String
        Get
            Return fClientPhone
        End Get
        Set(ByVal value As String)
            SetPropertyValue("ClientPhone", fClientPhone, value)
        End Set
    End Property

    Public Property ClientAltPhone As String
        Get
            Return fClientAltPhone
        End Get
        Set(ByVal value As String)
            SetPropertyValue("ClientAltPhone", fClientAltPhone, value)
        End Set
    End Property

    Public Property Client2Contact As String
        Get
            Return fClient2Contact
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Client2Contact", fClient2Contact, value)
        End Set
    End Property

    Public Property Client2Phone As String
        Get
            Return fClient2Phone
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Client2Phone", fClient2Phone, value)
        End Set
    End Property

    Public Property Client2AltPhone As String
        Get
            Return fClient2AltPhone
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Client2AltPhone", fClient2AltPhone, value)
        End Set
    End Property

    Public Property VendorReference As String
        Get
            Return fVendorReference
        End Get
        Set(ByVal value As String)
            SetPropertyValue("VendorReference", fVendorReference, value)
        End Set
    End Property

    Public Property VendorContact As String
        Get
            Return fVendorContact
        End Get
        Set(ByVal value As String)
            SetPropertyValue("VendorContact", fVendorContact, value)
        End Set
    End Property

    Public Property VendorContactPhone As String
        Get
            Return fVendorContactPhone
        End Get
        Set(ByVal value As String)
            SetPropertyValue("VendorContactPhone", fVendorContactPhone, value)
        End Set
    End Property

    Public Property VendorContactAltPhone As String
        Get
            Return fVendorContactAltPhone
        End Get
        Set(ByVal value As String)
            SetPropertyValue("VendorContactAltPhone", fVendorContactAltPhone, value)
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

    Public Property SalePerson As User
        Get
            Return fSalePerson
        End Get
        Set(ByVal value As User)
            SetPropertyValue("SalePerson", fSalePerson, value)
        End Set
    End Property

    Public Property TechnicianAssigned As User
        Get
            Return fTechnicianAssigned
        End Get
        Set(ByVal value As User)
            SetPropertyValue("TechnicianAssigned", fTechnicianAssigned, value)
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

    ''' <summary>
    ''' Each line collection pairs with the Job property of its line class under the same
    ''' association name. A line therefore belongs to at most one job, and it is listed here once
    ''' its Job is this job.
    ''' </summary>
    <Association("Job-Actions")>
    Public ReadOnly Property Actions As XPCollection(Of JobAction)
        Get
            Return GetCollection(Of JobAction)("Actions")
        End Get
    End Property

    <Association("Job-Materials")>
    Public ReadOnly Property Materials As XPCollection(Of JobMaterial)
        Get
            Return GetCollection(Of JobMaterial)("Materials")
        End Get
    End Property

    <Association("Job-Expenses")>
    Public ReadOnly Property Expenses As XPCollection(Of JobExpense)
        Get
            Return GetCollection(Of JobExpense)("Expenses")
        End Get
    End Property

    ''' <summary>
    ''' Notes and work items follow the same association pattern as the priced lines. They take no
    ''' part in the totals.
    ''' </summary>
    <Association("Job-Notes")>
    Public ReadOnly Property Notes As XPCollection(Of JobNote)
        Get
            Return GetCollection(Of JobNote)("Notes")
        End Get
    End Property

    <Association("Job-WorkItems")>
    Public ReadOnly Property WorkItems As XPCollection(Of JobItem)
        Get
            Return GetCollection(Of JobItem)("WorkItems")
        End Get
    End Property

    ''' <summary>
    ''' The sum of the cost totals of the actions, materials and expenses.
    ''' </summary>
    <NonPersistent>
    Public ReadOnly Property TotalCostPrice As Decimal
        Get
            ' Example of the sum: an action of 2 at unit cost 30 (60), a material of 3 at 5 (15)
            ' and an expense of 1 at 10 (10) give 85. An empty collection adds 0, so a job with no
            ' lines totals 0. Each read loads all three collections and adds them up again,
            ' because nothing is stored. A Decimal overflow throws.
            Return Actions.Sum(Function(l) l.TotalCostPrice) + Materials.Sum(Function(l) l.TotalCostPrice) + Expenses.Sum(Function(l) l.TotalCostPrice)
        End Get
    End Property

    ''' <summary>
    ''' The sum of the sell totals of the actions, materials and expenses.
    ''' </summary>
    <NonPersistent>
    Public ReadOnly Property TotalSellPrice As Decimal
        Get
            ' Built the same way as the cost total but from unit sell prices. With sell prices of
            ' 45, 8 and 12 on the same lines, the total is 90 + 24 + 12 = 126.
            Return Actions.Sum(Function(l) l.TotalSellPrice) + Materials.Sum(Function(l) l.TotalSellPrice) + Expenses.Sum(Function(l) l.TotalSellPrice)
        End Get
    End Property
End Class

''' <summary>
''' A category lookup that holds only the inherited Title.
''' </summary>
Public Class JobCategory
    Inherits TitledObject

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub
End Class

''' <summary>
''' A contract with an end date and a product. Jobs refer to it through Job.ServiceContract.
''' </summary>
Public Class ServiceContract
    Inherits BaseObject

    Private fEndDate As DateTime
    Private fProduct As Product

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub

    ''' <summary>
    ''' An unset EndDate reads as DateTime.MinValue. No code here compares it with a job's dates.
    ''' </summary>
    Public Property EndDate As DateTime
        Get
            Return fEndDate
        End Get
        Set(ByVal value As DateTime)
            SetPropertyValue("EndDate", fEndDate, value)
        End Set
    End Property

    Public Property Product As Product
        Get
            Return fProduct
        End Get
        Set(ByVal value As Product)
            SetPropertyValue("Product", fProduct, value)
        End Set
    End Property
End Class

''' <summary>
''' A lookup that is only a title (a category, a plan, a term, a product).
''' </summary>
Public MustInherit Class TitledObject
    Inherits BaseObject

    ''' <summary>
    ''' The only field of the title lookups. Title may be Nothing, and nothing here requires it to
    ''' be unique.
    ''' </summary>
    Private fTitle As String

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub

    Public Property Title As String
        Get
            Return fTitle
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Title", fTitle, value)
        End Set
    End Property
End Class

''' <summary>
''' A billed line: a quantity at a unit cost and a unit sell price.
''' </summary>
Public MustInherit Class PricedLine
    Inherits BaseObject

    ''' <summary>
    ''' Quantity and both unit prices are Decimal, so totals avoid binary rounding. For example, 3 ×
    ''' 0.10 gives exactly 0.30.
    ''' </summary>
    Private fDescription As String
    Private fQuantity As Decimal
    Private fUnitCostPrice As Decimal
    Private fUnitSellPrice As Decimal

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub

    Public Property Description As String
        Get
            Return fDescription
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Description", fDescription, value)
        End Set
    End Property

    ''' <summary>
    ''' Quantity can be fractional, such as 1.5 hours. Nothing here rejects zero or negative values:
    ''' zero gives zero totals, and a negative quantity gives negative totals that reduce the job's
    ''' sums.
    ''' </summary>
    Public Property Quantity As Decimal
        Get
            Return fQuantity
        End Get
        Set(ByVal value As Decimal)
            SetPropertyValue("Quantity", fQuantity, value)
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

    Public Property UnitSellPrice As Decimal
        Get
            Return fUnitSellPrice
        End Get
        Set(ByVal value As Decimal)
            SetPropertyValue("UnitSellPrice", fUnitSellPrice, value)
        End Set
    End Property

    ''' <summary>
    ''' Not stored; it is computed on each read. For example, 1.5 × 80 gives 120. Job.TotalCostPrice
    ''' adds these up across all of a job's lines.
    ''' </summary>
    <NonPersistent>
    Public ReadOnly Property TotalCostPrice As Decimal
        Get
            Return Quantity * UnitCostPrice
        End Get
    End Property

    <NonPersistent>
    Public ReadOnly Property TotalSellPrice As Decimal
        Get
            ' Computed the same way as the cost total but from the sell price. For example, 1.5 ×
            ' 110 gives 165. Decimal multiplication throws OverflowException if the product leaves
            ' the Decimal range.
            Return Quantity * UnitSellPrice
        End Get
    End Property
End Class

''' <summary>
''' Work done on a job (labour).
''' </summary>
Public Class JobAction
    Inherits PricedLine

    ''' <summary>
    ''' A job action adds its job link, category, technician, times and comment to the priced line
    ''' it inherits.
    ''' </summary>
    Private fJob As Job
    Private fCategory As ActionCategory
    Private fTechnician As User
    ''' <summary>
    ''' DateOfAction and EndTime are independent values. Quantity is not derived from them, so
    ''' changing the times does not change the line's totals.
    ''' </summary>
    Private fDateOfAction As DateTime
    Private fEndTime As DateTime
    Private fComment As String

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub

    ''' <summary>
    ''' Shares "Job-Actions" with Job.Actions. Setting this is what puts the action into that job's
    ''' list and its totals.
    ''' </summary>
    <Association("Job-Actions")>
    Public Property Job As Job
        Get
            Return fJob
        End Get
        Set(ByVal value As Job)
            SetPropertyValue("Job", fJob, value)
        End Set
    End Property

    Public Property Category As ActionCategory
        Get
            Return fCategory
        End Get
        Set(ByVal value As ActionCategory)
            SetPropertyValue("Category", fCategory, value)
        End Set
    End Property

    Public Property Technician As User
        Get
            Return fTechnician
        End Get
        Set(ByVal value As User)
            SetPropertyValue("Technician", fTechnician, value)
        End Set
    End Property

    Public Property DateOfAction As DateTime
        Get
            Return fDateOfAction
        End Get
        Set(ByVal value As DateTime)
            SetPropertyValue("DateOfAction", fDateOfAction, value)
        End Set
    End Property

    Public Property EndTime As DateTime
        Get
            Return fEndTime
        End Get
        Set(ByVal value As DateTime)
            SetPropertyValue("EndTime", fEndTime, value)
        End Set
    End Property

    Public Property Comment As String
        Get
            Return fComment
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Comment", fComment, value)
        End Set
    End Property
End Class

''' <summary>
''' Unlike the title lookups, this one inherits BaseObject directly and carries a Code instead of a
''' Title.
''' </summary>
Public Class ActionCategory
    Inherits BaseObject

    Private fCode As String

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub

    Public Property Code As String
        Get
            Return fCode
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Code", fCode, value)
        End Set
    End Property
End Class

''' <summary>
''' A material line adds a part code to the priced line. PartCode is free text, not a link to
''' Product.
''' </summary>
Public Class JobMaterial
    Inherits PricedLine

    Private fJob As Job
    Private fPartCode As String

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub

    ''' <summary>
    ''' Shares "Job-Materials" with Job.Materials, so this line counts in that job's totals.
    ''' </summary>
    <Association("Job-Materials")>
    Public Property Job As Job
        Get
            Return fJob
        End Get
        Set(ByVal value As Job)
            SetPropertyValue("Job", fJob, value)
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
End Class

''' <summary>
''' An expense line adds the date of the expense to the priced line.
''' </summary>
Public Class JobExpense
    Inherits PricedLine

    Private fJob As Job
    Private fDateOfExpense As DateTime

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub

    ''' <summary>
    ''' Shares "Job-Expenses" with Job.Expenses, so this line counts in that job's totals.
    ''' </summary>
    <Association("Job-Expenses")>
    Public Property Job As Job
        Get
            Return fJob
        End Get
        Set(ByVal value As Job)
            SetPropertyValue("Job", fJob, value)
        End Set
    End Property

    Public Property DateOfExpense As DateTime
        Get
            Return fDateOfExpense
        End Get
        Set(ByVal value As DateTime)
            SetPropertyValue("DateOfExpense", fDateOfExpense, value)
        End Set
    End Property
End Class

Public Class JobNote
    Inherits BaseObject

    ''' <summary>
    ''' A new note has both visibility flags False until they are set.
    ''' </summary>
    Private fJob As Job
    ''' <summary>
    ''' The note's CallDate is its own field, separate from Job.CallDate. Nothing copies one into
    ''' the other.
    ''' </summary>
    Private fCallDate As DateTime
    Private fNoteBy As User
    Private fNotes As String
    Private fIsVisibleOnJobSheet As Boolean
    Private fIsVisibleOnBillingReport As Boolean

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub

    ''' <summary>
    ''' Shares "Job-Notes" with Job.Notes. A note with no Job is not listed on any job.
    ''' </summary>
    <Association("Job-Notes")>
    Public Property Job As Job
        Get
            Return fJob
        End Get
        Set(ByVal value As Job)
            SetPropertyValue("Job", fJob, value)
        End Set
    End Property

    Public Property CallDate As DateTime
        Get
            Return fCallDate
        End Get
        Set(ByVal value As DateTime)
            SetPropertyValue("CallDate", fCallDate, value)
        End Set
    End Property

    Public Property NoteBy As User
        Get
            Return fNoteBy
        End Get
        Set(ByVal value As User)
            SetPropertyValue("NoteBy", fNoteBy, value)
        End Set
    End Property

    Public Property Notes As String
        Get
            Return fNotes
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Notes", fNotes, value)
        End Set
    End Property

    Public Property IsVisibleOnJobSheet As Boolean
        Get
            Return fIsVisibleOnJobSheet
        End Get
        Set(ByVal value As Boolean)
            SetPropertyValue("IsVisibleOnJobSheet", fIsVisibleOnJobSheet, value)
        End Set
    End Property

    Public Property IsVisibleOnBillingReport As Boolean
        Get
            Return fIsVisibleOnBillingReport
        End Get
        Set(ByVal value As Boolean)
            SetPropertyValue("IsVisibleOnBillingReport", fIsVisibleOnBillingReport, value)
        End Set
    End Property
End Class

''' <summary>
''' A piece of work requested on a job.
''' </summary>
Public Class JobItem
    Inherits BaseObject

    ''' <summary>
    ''' CreatedBy on each work item is set separately from Job.CreatedBy, so the two can name
    ''' different users.
    ''' </summary>
    Private fJob As Job
    Private fNote As String
    Private fCreatedBy As User

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub

    ''' <summary>
    ''' Shares "Job-WorkItems" with Job.WorkItems. Work items carry no prices and never enter the
    ''' job totals.
    ''' </summary>
    <Association("Job-WorkItems")>
    Public Property Job As Job
        Get
            Return fJob
        End Get
        Set(ByVal value As Job)
            SetPropertyValue("Job", fJob, value)
        End Set
    End Property

    Public Property Note As String
        Get
            Return fNote
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Note", fNote, value)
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
End Class
End Namespace
