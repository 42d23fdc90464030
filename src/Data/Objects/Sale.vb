Imports DevExpress.Xpo

Namespace Data.Objects
''' <summary>
''' A sale to a client: materials, mobile contracts, agreements and the job that installs it.
''' </summary>
Public Class Sale
    Inherits BaseObject

    ''' <summary>
    ''' Defines a sale and what is recorded against it: material lines, mobile phone contracts with
    ''' their own material lines, payment agreements, and the lookup records the contracts choose
    ''' from. Sale owns three collections, each paired by association name with a Sale reference on
    ''' the child, so setting a child's Sale is what places it in the matching collection.
    ''' MobileContract owns its materials the same way. Money figures such as TotalSalePrice, gross
    ''' profits and agreement balances are stored as assigned and not recalculated here. Only the
    ''' read-only members (SID, InstallJobID, PlanTitle and TotalGrossProfit) are computed on read.
    ''' </summary>
    Private fCategory As SaleCategory
    ''' <summary>
    ''' Client and ClientToBill are separate references to Entity. They may point at the same record
    ''' or different ones, and nothing here keeps them in step.
    ''' </summary>
    Private fClient As Entity
    Private fClientToBill As Entity
    Private fDealer As Dealer
    Private fSalePerson As User
    ''' <summary>
    ''' InstallJob is a one-way reference without an association, so the job gains no collection of
    ''' sales from this class.
    ''' </summary>
    Private fInstallJob As Job
    Private fComments As String
    ''' <summary>
    ''' TotalSalePrice is stored rather than summed from Materials, so it changes only when
    ''' assigned.
    ''' </summary>
    Private fTotalSalePrice As Decimal

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub

    Public Property Category As SaleCategory
        Get
            Return fCategory
        End Get
        Set(ByVal value As SaleCategory)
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

    Public Property ClientToBill As Entity
        Get
            Return fClientToBill
        End Get
        Set(ByVal value As Entity)
            SetPropertyValue("ClientToBill", fClientToBill, value)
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

    Public Property SalePerson As User
        Get
            Return fSalePerson
        End Get
        Set(ByVal value As User)
            SetPropertyValue("SalePerson", fSalePerson, value)
        End Set
    End Property

    Public Property InstallJob As Job
        Get
            Return fInstallJob
        End Get
        Set(ByVal value As Job)
            SetPropertyValue("InstallJob", fInstallJob, value)
        End Set
    End Property

    Public Property Comments As String
        Get
            Return fComments
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Comments", fComments, value)
        End Set
    End Property

    Public Property TotalSalePrice As Decimal
        Get
            Return fTotalSalePrice
        End Get
        Set(ByVal value As Decimal)
            SetPropertyValue("TotalSalePrice", fTotalSalePrice, value)
        End Set
    End Property

    ''' <summary>
    ''' This collection is paired with SaleMaterial.Sale by the "Sale-Materials" string, which must
    ''' be identical on both ends.
    ''' </summary>
    <Association("Sale-Materials")>
    Public ReadOnly Property Materials As XPCollection(Of SaleMaterial)
        Get
            Return GetCollection(Of SaleMaterial)("Materials")
        End Get
    End Property

    ''' <summary>
    ''' This collection is paired with MobileContract.Sale. Setting a contract's Sale adds it here.
    ''' </summary>
    <Association("Sale-MobileContracts")>
    Public ReadOnly Property MobileContracts As XPCollection(Of MobileContract)
        Get
            Return GetCollection(Of MobileContract)("MobileContracts")
        End Get
    End Property

    ''' <summary>
    ''' This collection is paired with SaleAgreement.Sale through "Sale-Agreements".
    ''' </summary>
    <Association("Sale-Agreements")>
    Public ReadOnly Property Agreements As XPCollection(Of SaleAgreement)
        Get
            Return GetCollection(Of SaleAgreement)("Agreements")
        End Get
    End Property

    ''' <summary>
    ''' The sale's ID (the name the sale reports group by).
    ''' </summary>
    <NonPersistent>
    Public ReadOnly Property SID As Integer
        Get
            ' Returns the inherited ID unchanged under another name. Being NonPersistent, it adds
            ' no column.
            Return ID
        End Get
    End Property

    ''' <summary>
    ''' The install job's ID, or Nothing without one.
    ''' </summary>
    <NonPersistent>
    Public ReadOnly Property InstallJobID As Integer?
        Get
            ' Without an install job the Integer? result is Nothing rather than 0, so a sale with
            ' no job can be told apart from a job whose ID is 0.
            If InstallJob Is Nothing Then Return Nothing
            Return InstallJob.ID
        End Get
    End Property
End Class

''' <summary>
''' This category adds nothing to TitledObject, so its title and other members come from the base.
''' </summary>
Public Class SaleCategory
    Inherits TitledObject

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub
End Class

''' <summary>
''' A sale line whose pricing members come from PricedLine. This class adds only the owning sale and
''' a part code.
''' </summary>
Public Class SaleMaterial
    Inherits PricedLine

    Private fSale As Sale
    Private fPartCode As String

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub

    ''' <summary>
    ''' This is the reference end of "Sale-Materials". Assigning a sale moves the line into that
    ''' sale's Materials.
    ''' </summary>
    <Association("Sale-Materials")>
    Public Property Sale As Sale
        Get
            Return fSale
        End Get
        Set(ByVal value As Sale)
            SetPropertyValue("Sale", fSale, value)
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
''' A payment agreement that finances a sale.
''' </summary>
Public Class SaleAgreement
    Inherits BaseObject

    ''' <summary>
    ''' Every figure on an agreement is stored independently. Balance is not derived from
    ''' TotalPayments and TotalAmountToDate here, so code that writes one must write the others to
    ''' keep them consistent.
    ''' </summary>
    Private fSale As Sale
    Private fProductTitle As String
    ''' <summary>
    ''' Period and InstallmentFrequency are free text, while InstallmentTotalMonths is a count.
    ''' Nothing here checks that they agree.
    ''' </summary>
    Private fPeriod As String
    Private fInstallmentFrequency As String
    Private fInstallmentTotalMonths As Integer
    Private fInstallmentAmount As Decimal
    Private fTotalPayments As Decimal
    Private fTotalAmountToDate As Decimal
    Private fBalance As Decimal
    ''' <summary>
    ''' RepGrossProfit is stored as given and is not included in MobileContract.TotalGrossProfit or
    ''' any total in this class.
    ''' </summary>
    Private fRepGrossProfit As Decimal

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub

    <Association("Sale-Agreements")>
    Public Property Sale As Sale
        Get
            Return fSale
        End Get
        Set(ByVal value As Sale)
            SetPropertyValue("Sale", fSale, value)
        End Set
    End Property

    Public Property ProductTitle As String
        Get
            Return fProductTitle
        End Get
        Set(ByVal value As String)
            SetPropertyValue("ProductTitle", fProductTitle, value)
        End Set
    End Property

    Public Property Period As String
        Get
            Return fPeriod
        End Get
        Set(ByVal value As String)
            SetPropertyValue("Period", fPeriod, value)
        End Set
    End Property

    Public Property InstallmentFrequency As String
        Get
            Return fInstallmentFrequency
        End Get
        Set(ByVal value As String)
            SetPropertyValue("InstallmentFrequency", fInstallmentFrequency, value)
        End Set
    End Property

    Public Property InstallmentTotalMonths As Integer
        Get
            Return fInstallmentTotalMonths
        End Get
        Set(ByVal value As Integer)
            SetPropertyValue("InstallmentTotalMonths", fInstallmentTotalMonths, value)
        End Set
    End Property

    Public Property InstallmentAmount As Decimal
        Get
            Return fInstallmentAmount
        End Get
        Set(ByVal value As Decimal)
            SetPropertyValue("InstallmentAmount", fInstallmentAmount, value)
        End Set
    End Property

    Public Property TotalPayments As Decimal
        Get
            Return fTotalPayments
        End Get
        Set(ByVal value As Decimal)
            SetPropertyValue("TotalPayments", fTotalPayments, value)
        End Set
    End Property

    Public Property TotalAmountToDate As Decimal
        Get
            Return fTotalAmountToDate
        End Get
        Set(ByVal value As Decimal)
            SetPropertyValue("TotalAmountToDate", fTotalAmountToDate, value)
        End Set
    End Property

    Public Property Balance As Decimal
        Get
            Return fBalance
        End Get
        Set(ByVal value As Decimal)
            SetPropertyValue("Balance", fBalance, value)
        End Set
    End Property

    Public Property RepGrossProfit As Decimal
        Get
            Return fRepGrossProfit
        End Get
        Set(ByVal value As Decimal)
            SetPropertyValue("RepGrossProfit", fRepGrossProfit, value)
        End Set
    End Property
End Class

''' <summary>
''' A mobile phone contract sold with a sale: plan, repayment option (MRO), phone and SIM.
''' </summary>
Public Class MobileContract
    Inherits BaseObject

    ''' <summary>
    ''' The contract points at lookup records for plan, terms, call spend and MRO rate. PlanTerm and
    ''' MROTerm are both MobileTerm, so one term record can serve both.
    ''' </summary>
    Private fSale As Sale
    Private fCategory As MobileContractCategory
    Private fMobileNumber As String
    Private fSimCard As String
    Private fPlan As MobilePlan
    Private fPlanTerm As MobileTerm
    Private fPlanCallSpend As MobileCallSpend
    Private fMRORate As MobileMRORate
    Private fMROTerm As MobileTerm
    ''' <summary>
    ''' MROPrice is stored apart from MRORate.AmountInc, so editing the rate record leaves existing
    ''' contracts' prices unchanged.
    ''' </summary>
    Private fMROPrice As Decimal
    ''' <summary>
    ''' StockItem links a stock record, while PhoneDescription and PhoneSerialNumber are text held
    ''' on the contract itself and not read from it.
    ''' </summary>
    Private fStockItem As StockItem
    Private fPhoneDescription As String
    Private fPhoneSerialNumber As String
    Private fPhoneCostPrice As Decimal
    Private fPhoneSellPriceInc As Decimal
    ''' <summary>
    ''' PhoneGrossProfit and PlanGrossProfit are stored figures, not computed from PhoneCostPrice
    ''' and PhoneSellPriceInc here. They feed TotalGrossProfit.
    ''' </summary>
    Private fPhoneGrossProfit As Decimal
    Private fPlanGrossProfit As Decimal

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub

    ''' <summary>
    ''' This is the reference end of "Sale-MobileContracts". Setting it to Nothing takes the
    ''' contract out of its sale's MobileContracts.
    ''' </summary>
    <Association("Sale-MobileContracts")>
    Public Property Sale As Sale
        Get
            Return fSale
        End Get
        Set(ByVal value As Sale)
            SetPropertyValue("Sale", fSale, value)
        End Set
    End Property

    Public Property Category As MobileContractCategory
        Get
            Return fCategory
        End Get
        Set(ByVal value As MobileContractCategory)
            SetPropertyValue("Category", fCategory, value)
        End Set
    End Property

    Public Property MobileNumber As String
        Get
            Return fMobileNumber
        End Get
        Set(ByVal value As String)
            SetPropertyValue("MobileNumber", fMobileNumber, value)
        End Set
    End Property

    Public Property SimCard As String
        Get
            Return fSimCard
        End Get
        Set(ByVal value As String)
            SetPropertyValue("SimCard", fSimCard, value)
        End Set
    End Property

    Public Property Plan As MobilePlan
        Get
            Return fPlan
        End Get
        Set(ByVal value As MobilePlan)
            SetPropertyValue("Plan", fPlan, value)
        End Set
    End Property

    Public Property PlanTerm As MobileTerm
        Get
            Return fPlanTerm
        End Get
        Set(ByVal value As MobileTerm)
            SetPropertyValue("PlanTerm", fPlanTerm, value)
        End Set
    End Property

    Public Property PlanCallSpend As MobileCallSpend
        Get
            Return fPlanCallSpend
        End Get
        Set(ByVal value As MobileCallSpend)
            SetPropertyValue("PlanCallSpend", fPlanCallSpend, value)
        End Set
    End Property

    Public Property MRORate As MobileMRORate
        Get
            Return fMRORate
        End Get
        Set(ByVal value As MobileMRORate)
            SetPropertyValue("MRORate", fMRORate, value)
        End Set
    End Property

    Public Property MROTerm As MobileTerm
        Get
            Return fMROTerm
        End Get
        Set(ByVal value As MobileTerm)
            SetPropertyValue("MROTerm", fMROTerm, value)
        End Set
    End Property

    Public Property MROPrice As Decimal
        Get
            Return fMROPrice
        End Get
        Set(ByVal value As Decimal)
            SetPropertyValue("MROPrice", fMROPrice, value)
        End Set
    End Property

    Public Property StockItem As StockItem
        Get
            Return fStockItem
        End Get
        Set(ByVal value As StockItem)
            SetPropertyValue("StockItem", fStockItem, value)
        End Set
    End Property

    Public Property PhoneDescription As String
        Get
            Return fPhoneDescription
        End Get
        Set(ByVal value As String)
            SetPropertyValue("PhoneDescription", fPhoneDescription, value)
        End Set
    End Property

    Public Property PhoneSerialNumber As String
        Get
            Return fPhoneSerialNumber
        End Get
        Set(ByVal value As String)
            SetPropertyValue("PhoneSerialNumber", fPhoneSerialNumber, value)
        End Set
    End Property

    Public Property PhoneCostPrice As Decimal
        Get
            Return fPhoneCostPrice
        End Get
        Set(ByVal value As Decimal)
            SetPropertyValue("PhoneCostPrice", fPhoneCostPrice, value)
        End Set
    End Property

    Public Property PhoneSellPriceInc As Decimal
        Get
            Return fPhoneSellPriceInc
        End Get
        Set(ByVal value As Decimal)
            SetPropertyValue("PhoneSellPriceInc", fPhoneSellPriceInc, value)
        End Set
    End Property

    Public Property PhoneGrossProfit As Decimal
        Get
            Return fPhoneGrossProfit
        End Get
        Set(ByVal value As Decimal)
            SetPropertyValue("PhoneGrossProfit", fPhoneGrossProfit, value)
        End Set
    End Property

    Public Property PlanGrossProfit As Decimal
        Get
            Return fPlanGrossProfit
        End Get
        Set(ByVal value As Decimal)
            SetPropertyValue("PlanGrossProfit", fPlanGrossProfit, value)
        End Set
    End Property

    ''' <summary>
    ''' This collection is paired with MobileContractMaterial.MobileContract through
    ''' "MobileContract-Materials". These lines are separate from the sale's own Materials.
    ''' </summary>
    <Association("MobileContract-Materials")>
    Public ReadOnly Property Materials As XPCollection(Of MobileContractMaterial)
        Get
            Return GetCollection(Of MobileContractMaterial)("Materials")
        End Get
    End Property

    ''' <summary>
    ''' The plan's title, or Nothing without a plan.
    ''' </summary>
    <NonPersistent>
    Public ReadOnly Property PlanTitle As String
        Get
            ' A contract without a plan yields Nothing here instead of raising on Plan.Title.
            If Plan Is Nothing Then Return Nothing
            Return Plan.Title
        End Get
    End Property

    ''' <summary>
    ''' The plan's and the phone's gross profit.
    ''' </summary>
    <NonPersistent>
    Public ReadOnly Property TotalGrossProfit As Decimal
        Get
            ' For example, a plan profit of 120.00 and a phone profit of 45.50 give 165.50. A loss
            ' such as -30.00 on the phone lowers the total to 90.00. The value is recomputed on
            ' each read.
            Return PlanGrossProfit + PhoneGrossProfit
        End Get
    End Property
End Class

''' <summary>
''' Each category carries two independent flags. Nothing here stops IsPhonePlan being True while
''' IsPlanAvailable is False.
''' </summary>
Public Class MobileContractCategory
    Inherits BaseObject

    Private fIsPlanAvailable As Boolean
    Private fIsPhonePlan As Boolean

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub

    Public Property IsPlanAvailable As Boolean
        Get
            Return fIsPlanAvailable
        End Get
        Set(ByVal value As Boolean)
            SetPropertyValue("IsPlanAvailable", fIsPlanAvailable, value)
        End Set
    End Property

    Public Property IsPhonePlan As Boolean
        Get
            Return fIsPhonePlan
        End Get
        Set(ByVal value As Boolean)
            SetPropertyValue("IsPhonePlan", fIsPhonePlan, value)
        End Set
    End Property
End Class

''' <summary>
''' A contract's material line, priced through PricedLine and owned through the
''' "MobileContract-Materials" pair.
''' </summary>
Public Class MobileContractMaterial
    Inherits PricedLine

    Private fMobileContract As MobileContract
    ''' <summary>
    ''' MobileContractPhoneId is a plain Integer rather than a reference, so XPO keeps no link or
    ''' check on it. A new line holds 0 until it is assigned.
    ''' </summary>
    Private fMobileContractPhoneId As Integer

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub

    <Association("MobileContract-Materials")>
    Public Property MobileContract As MobileContract
        Get
            Return fMobileContract
        End Get
        Set(ByVal value As MobileContract)
            SetPropertyValue("MobileContract", fMobileContract, value)
        End Set
    End Property

    Public Property MobileContractPhoneId As Integer
        Get
            Return fMobileContractPhoneId
        End Get
        Set(ByVal value As Integer)
            SetPropertyValue("MobileContractPhoneId", fMobileContractPhoneId, value)
        End Set
    End Property
End Class

''' <summary>
''' A lookup with only TitledObject's members. Each contract picks at most one through Plan.
''' </summary>
Public Class MobilePlan
    Inherits TitledObject

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub
End Class

''' <summary>
''' A contract term (of a plan or of a repayment option).
''' </summary>
Public Class MobileTerm
    Inherits TitledObject

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub
End Class

''' <summary>
''' A lookup chosen through MobileContract.PlanCallSpend, carrying only its title.
''' </summary>
Public Class MobileCallSpend
    Inherits TitledObject

    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub
End Class

''' <summary>
''' A mobile repayment option rate; AmountInc includes GST.
''' </summary>
Public Class MobileMRORate
    Inherits BaseObject

    ''' <summary>
    ''' Unlike the TitledObject lookups, this rate declares its own Title alongside the amount.
    ''' </summary>
    Private fTitle As String
    Private fAmountInc As Decimal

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

    ''' <summary>
    ''' The amount is stored including GST, and nothing here derives an ex-GST figure.
    ''' </summary>
    Public Property AmountInc As Decimal
        Get
            Return fAmountInc
        End Get
        Set(ByVal value As Decimal)
            SetPropertyValue("AmountInc", fAmountInc, value)
        End Set
    End Property
End Class

''' <summary>
''' A phone in stock, sold with a mobile contract.
''' </summary>
Public Class StockItem
    Inherits BaseObject

    ''' <summary>
    ''' A stock record with no fields of its own beyond what BaseObject provides. MobileContract
    ''' refers to it one-way.
    ''' </summary>
    Public Sub New(ByVal session As Session)
        MyBase.New(session)
    End Sub
End Class
End Namespace
