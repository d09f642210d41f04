Imports System.ComponentModel

Namespace tienda_Sql
    ''' <summary>A bindable value shared by the toolbars: Form客制化工具条 binds its Top to it, so setting
    ''' Top moves the bar. Create returns the one shared instance.</summary>
    Public Class Loan
        Implements INotifyPropertyChanged

        Private Shared instance As Loan
        Private _top As Integer

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Public Shared Function Create() As Loan
            If instance Is Nothing Then instance = New Loan()
            Return instance
        End Function

        Public Property Top As Integer
            Get
                Return _top
            End Get
            Set(value As Integer)
                If _top = value Then Return
                _top = value
                RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(NameOf(Top)))
            End Set
        End Property
    End Class
End Namespace
