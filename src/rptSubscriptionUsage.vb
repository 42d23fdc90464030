' Builds a report of login-enabled users whose dealer status is active, grouped by dealer category
' and dealer, with a user count per group. The constructor does all setup in order: it opens a
' view of user fields, narrows its criteria, sets grouping and sorting, binds labels and finally
' makes the view the data source.
Imports DevExpress.XtraReports.UI
Imports Expand.Data.Objects
Imports DevExpress.Data.Filtering
Imports Expand.Extensions

Public Class rptSubscriptionUsage
    Private Session As Expand.Data.ExpandSession

    Sub New(ByVal Session As Expand.Data.ExpandSession)
        InitializeComponent()
        Session = Session.CreateSession
        Dim ExpandView = Session.GetView(Of Expand.Data.Objects.User)(Nothing, False, False, False)
        ' The group, sort and binding fields below each name one of the properties added here.
        ExpandView.AddProperty(Expand.Data.Objects.User.Fields.Username)
        ExpandView.AddProperty(Expand.Data.Objects.User.Fields.Fullname)
        ExpandView.AddProperty(Expand.Data.Objects.User.Fields.Dealer.TradingName)
        ExpandView.AddProperty(Expand.Data.Objects.User.Fields.Dealer.Category.Title)
        ExpandView.AddProperty(Expand.Data.Objects.User.Fields.ID)
        ' Both conditions are ANDed onto the view's criteria, so a user appears only if login is
        ' allowed and the dealer's state is active.
        ExpandView.Criteria = ExpandView.Criteria.AddWith(New BinaryOperator(Expand.Data.Objects.User.Fields.AllowLogin, New OperandValue(True), BinaryOperatorType.Equal), GroupOperatorType.And)
        ExpandView.Criteria = ExpandView.Criteria.AddWith(New BinaryOperator(Expand.Data.Objects.User.Fields.Dealer.Status.State.IsActive, New OperandValue(True), BinaryOperatorType.Equal), GroupOperatorType.And)

        groupDealer.GroupFields.Add(New GroupField(Expand.Data.Objects.User.Fields.Dealer.TradingName.PropertyName))
        groupDealerType.GroupFields.Add(New GroupField(Expand.Data.Objects.User.Fields.Dealer.Category.Title.PropertyName))

        ' Rows are ordered by trading name, then username.
        Detail.SortFields.Add(New GroupField(Expand.Data.Objects.User.Fields.Dealer.TradingName.PropertyName))
        Detail.SortFields.Add(New GroupField(Expand.Data.Objects.User.Fields.Username.PropertyName))

        lblDealerCategory.DataBindings.Add(New XRBinding("Text", Nothing, Expand.Data.Objects.User.Fields.Dealer.Category.Title.PropertyName))

        ' Counting non-null IDs gives the number of users, and Running set to Group restarts the
        ' count for each group.
        lblCount.DataBindings.Add(New XRBinding("Text", Nothing, Expand.Data.Objects.User.Fields.ID.PropertyName))
        lblCount.Summary.Func = DevExpress.XtraReports.UI.SummaryFunc.Count
        lblCount.Summary.IgnoreNullValues = True
        lblCount.Summary.Running = DevExpress.XtraReports.UI.SummaryRunning.Group

        lblCategoryCount.DataBindings.Add(New XRBinding("Text", Nothing, Expand.Data.Objects.User.Fields.ID.PropertyName))
        lblCategoryCount.Summary.Func = DevExpress.XtraReports.UI.SummaryFunc.Count
        lblCategoryCount.Summary.IgnoreNullValues = True
        lblCategoryCount.Summary.Running = DevExpress.XtraReports.UI.SummaryRunning.Group

        ' Set last, after the view's properties and criteria are complete.
        DataSource = ExpandView

    End Sub


End Class
