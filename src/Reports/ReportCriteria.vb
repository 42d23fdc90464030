' Holds one named filter criterion as a title and a criteria string. Both are marked as data
' members so ReportCriteriaCollection can store them through DataContractSerializer. Every
' assignment raises PropertyChanged so that bound lists and editors refresh.
Imports System.Runtime.Serialization
Imports System.ComponentModel
Imports DevExpress.Xpo

Namespace Reports
<DataContract>
Public Class ReportCriteria
    Implements System.ComponentModel.INotifyPropertyChanged

    Private fTitle As String
    Private fCriteria As String

    <DataMember>
    Public Property Title As String
        Get
            Return fTitle
        End Get
        Set(ByVal value As String)
            fTitle = value
            ' The event is raised even when the new value equals the old one.
            OnChanged("Title")
        End Set
    End Property

    <DataMember>
    Public Property Criteria As String
        Get
            Return fCriteria
        End Get
        Set(ByVal value As String)
            fCriteria = value
            OnChanged("Criteria")
        End Set
    End Property

    Public Event PropertyChanged(ByVal sender As Object, ByVal e As PropertyChangedEventArgs) Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' The name passed in must exactly match the property's name, or bindings will not see the
    ''' change.
    ''' </summary>
    Private Sub OnChanged(
                          ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

End Class
End Namespace
