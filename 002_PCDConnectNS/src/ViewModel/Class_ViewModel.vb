' Supplies MVVM change notification. ViewModel_Base raises PropertyChanged, and
' ViewModel_PCDConnect holds the state of a connection to a PCDLRN.Application object. Each
' ordinary setter stores its value in a backing field and then notifies with the property's name,
' so bound views re-read it. PCDVisiblityToggle differs from the others: it has no field and reads
' and writes the Visible property of the PCD object directly.
Imports System.ComponentModel
Imports PCDLRN

Namespace ViewModel

    ''' <summary>
    ''' MVVM base class 
    ''' </summary>
    Public Class ViewModel_Base
        Implements INotifyPropertyChanged

        ''' <summary>
        ''' Constructor
        ''' </summary>
        Public Sub New()
        End Sub

        Public Event PropertyChanged _
                          As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Overridable, so derived view models can intercept notifications. The name passed must
        ''' match the property name exactly for bindings to refresh.
        ''' </summary>
        Protected Overridable Sub OnPropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

    End Class
End Namespace

namespace ViewModel

    ''' <summary>
    ''' This class provides the access to the methods and properies definned in the ViewModel
    ''' </summary>
    Public Class ViewModel_PCDConnect
        Inherits ViewModel_Base

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Assigning a new PCD notifies only "PCD", not "PCDVisiblityToggle", so bindings to the
        ''' toggle are not re-read when the application object changes.
        ''' </summary>
        Property PCD() As PCDLRN.Application

            Get
                Return _PCD
            End Get

            Set(ByVal value As PCDLRN.Application)
                _PCD = value
                ' The value is stored before notifying, so handlers that read PCD during the event
                ' see the new object.
                OnPropertyChanged("PCD")
            End Set

        End Property
        Private _PCD As PCDLRN.Application

        ''' <summary>
        ''' Like the other setters, this one notifies even when the value is unchanged; setting True
        ''' twice raises PropertyChanged twice.
        ''' </summary>
        Public Property PCDCanPPExecute() As Boolean

            Get
                Return _PCDCanPPExecute
            End Get

            Set(ByVal value As Boolean)
                _PCDCanPPExecute = value
                OnPropertyChanged("PCDCanPPExecute")
            End Set

        End Property
        Private _PCDCanPPExecute As Boolean

        Public Property IsPCDAccessible() As Boolean
            Get
                Return _IsPCDAccessible
            End Get
            Set(ByVal value As Boolean)
                _IsPCDAccessible = value
                OnPropertyChanged("IsPCDAccessible")
            End Set
        End Property
        Private _IsPCDAccessible As Boolean

        Public Property IsPCDVisible() As Boolean
            Get
                Return _IsPCDVisible
            End Get
            Set(ByVal value As Boolean)
                _IsPCDVisible = value
                OnPropertyChanged("IsPCDVisible")
            End Set
        End Property
        Private _IsPCDVisible As Boolean

        Public Property IsActivePPAccessible() As Boolean
            Get
                Return _IsActivePPAccessible
            End Get
            Set(ByVal value As Boolean)
                _IsActivePPAccessible = value
                OnPropertyChanged("IsActivePPAccessible")
            End Set
        End Property
        Private _IsActivePPAccessible As Boolean

        ''' <summary>
        ''' Stays Nothing until it is assigned.
        ''' </summary>
        Public Property PCDDefaultMachine() As String
            Get
                Return _PCDDefaultMachine
            End Get
            Set(ByVal value As String)
                _PCDDefaultMachine = value
                OnPropertyChanged("PCDDefaultMachine")
            End Set
        End Property
        Private _PCDDefaultMachine As String

        Public Property PCDVisiblityToggle() As Boolean
            Get
                ' With no PCD assigned, the getter returns False, so a view bound to it shows
                ' hidden before any connection.
                If PCD IsNot Nothing Then
                    Return PCD.Visible
                End If
                Return False

            End Get
            Set(ByVal value As Boolean)
                ' Precondition: PCD must already be assigned, because the setter writes straight
                ' through to it without checking.
                PCD.Visible = value
                ' The change is announced here only, so changes to PCD.Visible made elsewhere
                ' raise no notification.
                OnPropertyChanged("PCDVisiblityToggle")
            End Set
        End Property

    End Class

End namespace
