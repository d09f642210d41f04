' Base for view models that notify bindings through INotifyPropertyChanged; derived classes call
' OnPropertyChanged with a property name, as the SetProperty setter does.
Imports System.ComponentModel

Namespace tienda_Sql
Public Class BaseViewModel
  Implements INotifyPropertyChanged

  Private m_isBusy As Boolean = False
  Public Property IsBusy() As Boolean
    Get
      Return Me.m_isBusy
    End Get
    Set(ByVal value As Boolean)
    End Set
  End Property

  Public Event PropertyChanged(ByVal sender As Object, ByVal e As PropertyChangedEventArgs) Implements INotifyPropertyChanged.PropertyChanged

  ''' <param name="propName">属性的名字</param>
  Protected Sub OnPropertyChanged(ByVal propName As String)

    RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propName))
  End Sub

  Dim _setProperty As String = ""

  Public Property SetProperty() As String
    Get
      Return _setProperty
    End Get
    Set(ByVal value As String)
      _setProperty = value
      ' Raised after the field is stored, so handlers that read SetProperty get the new value.
      OnPropertyChanged("SetProperty")
    End Set
  End Property
End Class
End Namespace
