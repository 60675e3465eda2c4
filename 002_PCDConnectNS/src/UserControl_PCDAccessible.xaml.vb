' Starts a one-second DispatcherTimer when the control is built. On each tick it reads a shared
' flag and, while the flag is True, raises the direct routed Blink event on this instance. The
' flag is Shared, so setting it once affects every instance, while each instance keeps its own
' timer. Blinking therefore repeats once per second for as long as the flag stays True.
Imports System.ComponentModel
Imports System.Windows
Imports System.Windows.Controls

''' <summary>
''' UserControl_PCDAccessible.xaml = This class provides the methods, properties 
''' and initializes the UserControl UserControl_PCDAccessible
''' </summary>
Partial Public Class UserControl_PCDAccessible
    Inherits UserControl
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Default constructor
    ''' </summary>
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' The timer ticks on the dispatcher of the thread that built the control, so the Tick
        ' handler can touch this control directly.
        dispatcherTimer.Interval = TimeSpan.FromSeconds(1)
        AddHandler dispatcherTimer.Tick, AddressOf dispatcherTimer_Tick
        dispatcherTimer.Start()
    End Sub

    ''' <summary>
    ''' VB runs field initializers before the constructor body, so this timer already exists when
    ''' the constructor sets its interval.
    ''' </summary>
    Private dispatcherTimer As New DispatcherTimer()

    ''' <summary>
    ''' A Shared auto-property that defaults to False, so no instance blinks until some code sets it
    ''' to True.
    ''' </summary>
    Shared Property IsPCDProcessAccessibleFromAutomation As Boolean

    Private Sub dispatcherTimer_Tick(ByVal sender As Object, ByVal e As EventArgs)
        ' When the flag is False the tick does nothing. For example, setting it True 0.4 s after a
        ' tick gives the first blink at the next tick, about 0.6 s later.
        If IsPCDProcessAccessibleFromAutomation Then
            RaiseBlinkEvent()
        End If
    End Sub

    Public Shared ReadOnly BlinkEvent As RoutedEvent = _
                                   EventManager.RegisterRoutedEvent("Blink", _
                                                                     RoutingStrategy.Direct, _
                                                                     GetType(RoutedEventHandler), _
                                                            GetType(UserControl_PCDAccessible))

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

    ''' <summary>
    ''' Private, so only the timer raises Blink from inside this class.
    ''' </summary>
    Private Sub RaiseBlinkEvent()

        Dim Args As New RoutedEventArgs(UserControl_PCDAccessible.BlinkEvent)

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
