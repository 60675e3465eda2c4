Imports System.ComponentModel
Imports System.Windows
Imports System.Windows.Controls

''' <summary>
''' UserControl_PPAccessible.xaml = This class provides the methods, properties 
''' and initializes the UserControl UserControl_PPAccessible
''' </summary>
Partial Public Class UserControl_PPAccessible
    Inherits UserControl
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Default Constructor
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        dispatcherTimer.Interval = TimeSpan.FromSeconds(1)
        AddHandler dispatcherTimer.Tick, AddressOf dispatcherTimer_Tick
        dispatcherTimer.Start()
    End Sub

    Private dispatcherTimer As New DispatcherTimer()

    ''' <summary>
    ''' Shared, so all instances of this control see one value. It is an auto property, so
    ''' changes raise no PropertyChanged.
    ''' </summary>
    Shared Property IsPPAccessibleFromAutomation As Boolean

    ''' <summary>
    ''' Each second, the LED blinks while the active part program is accessible.
    ''' </summary>
    Private Sub dispatcherTimer_Tick(ByVal sender As Object, ByVal e As EventArgs)
        If IsPPAccessibleFromAutomation Then
            RaiseBlinkEvent()
        End If
    End Sub

    ''' <summary>
    ''' Registered once per type. Direct routing delivers only to handlers on this control, with
    ''' no bubbling to parents. "Blink" may be reused by other owner types but not twice for
    ''' this one.
    ''' </summary>
    Public Shared ReadOnly BlinkEvent As RoutedEvent = _
                                   EventManager.RegisterRoutedEvent("Blink", _
                                                                     RoutingStrategy.Direct, _
                                                                     GetType(RoutedEventHandler), _
                                                            GetType(UserControl_PPAccessible))

    ''' <summary>
    ''' The custom accessors store VB handlers in the routed event system, so code and XAML
    ''' triggers share BlinkEvent.
    ''' </summary>
    Public Custom Event Blink As RoutedEventHandler
        AddHandler(ByVal value As RoutedEventHandler)
            Me.AddHandler(BlinkEvent, value)
        End AddHandler
        RemoveHandler(ByVal value As RoutedEventHandler)
            Me.RemoveHandler(BlinkEvent, value)
        End RemoveHandler
        RaiseEvent(ByVal sender As Object, ByVal e As RoutedEventArgs)
            Me.RaiseEvent(e)
        End RaiseEvent
    End Event

    Private Sub RaiseBlinkEvent()

        ' The args must carry BlinkEvent, or RaiseEvent cannot find the registered handlers.
        Dim Args As New RoutedEventArgs(UserControl_PPAccessible.BlinkEvent)

        Me.RaiseEvent(Args)

    End Sub

#Region "INotifyPropertyChanged"

    ''' <summary>
    ''' Event is fired when the value of a property changes.
    ''' </summary>
    Public Event PropertyChanged _
                   As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    Protected Sub OnPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

#End Region

End Class
