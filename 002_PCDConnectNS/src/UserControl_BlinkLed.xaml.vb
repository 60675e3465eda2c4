' Provides a control that other code makes blink by raising one of three direct routed events:
' Blink, BlinkRed or BlinkOff. Each public Raise method builds RoutedEventArgs for its event and
' raises it on this instance. The custom event blocks keep handlers in the UIElement
' routed-handler store instead of a delegate field, so handlers added with VB AddHandler and those
' attached by routed-event name share one list. The PropertyChanged plumbing is separate from the
' blink events.
Imports System.ComponentModel
Imports System.Windows
Imports System.Windows.Controls

''' <summary>
''' UserControl_BlinkLed.xaml = This class provides the access to the methods and properties 
''' in UserControl_BlinkLed.
''' </summary>
Partial Public Class UserControl_BlinkLed
    Inherits UserControl
    Implements INotifyPropertyChanged

    Sub New()
        ' This call is required by the designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Registered once for this owner type. Other controls also register an event named "Blink",
    ''' but each registration has a different owner type, so they are separate events.
    ''' </summary>
    Public Shared ReadOnly BlinkEvent As RoutedEvent = _
                                   EventManager.RegisterRoutedEvent("Blink", _
                                                                    RoutingStrategy.Direct, _
                                                                    GetType(RoutedEventHandler), _
                                                            GetType(UserControl_BlinkLed))

    ''' <summary>
    ''' AddHandler and RemoveHandler pass straight to the UIElement store keyed by BlinkEvent, so
    ''' removing a handler only works when the same delegate is passed again.
    ''' </summary>
    Public Custom Event Blink As RoutedEventHandler
        AddHandler(ByVal value As RoutedEventHandler)
            Me.AddHandler(BlinkEvent, value)
        End AddHandler
        RemoveHandler(ByVal value As RoutedEventHandler)
            Me.RemoveHandler(BlinkEvent, value)
        End RemoveHandler
        RaiseEvent(ByVal sender As Object, ByVal e As RoutedEventArgs)
            ' The sender argument is ignored, and UIElement.RaiseEvent picks handlers by
            ' e.RoutedEvent. So RaiseEvent Blink with args built for BlinkOffEvent runs the
            ' BlinkOff handlers, not the Blink ones.
            Me.RaiseEvent(e)
        End RaiseEvent
    End Event

    Public Shared ReadOnly BlinkEventRed As RoutedEvent = _
                                       EventManager.RegisterRoutedEvent("BlinkRed", _
                                                                         RoutingStrategy.Direct, _
                                                                         GetType(RoutedEventHandler), _
                                                                  GetType(UserControl_BlinkLed))

    Public Custom Event BlinkRed As RoutedEventHandler
        AddHandler(ByVal value As RoutedEventHandler)
            Me.AddHandler(BlinkEventRed, value)
        End AddHandler
        RemoveHandler(ByVal value As RoutedEventHandler)
            Me.RemoveHandler(BlinkEventRed, value)
        End RemoveHandler
        RaiseEvent(ByVal sender As Object, ByVal e As RoutedEventArgs)
            Me.RaiseEvent(e)
        End RaiseEvent
    End Event

    Public Shared ReadOnly BlinkOffEvent As RoutedEvent = _
                                   EventManager.RegisterRoutedEvent("BlinkOff", _
                                                                    RoutingStrategy.Direct, _
                                                                    GetType(RoutedEventHandler), _
                                                            GetType(UserControl_BlinkLed))

    Public Custom Event BlinkOff As RoutedEventHandler
        AddHandler(ByVal value As RoutedEventHandler)
            Me.AddHandler(BlinkOffEvent, value)
        End AddHandler
        RemoveHandler(ByVal value As RoutedEventHandler)
            Me.RemoveHandler(BlinkOffEvent, value)
        End RemoveHandler
        RaiseEvent(ByVal sender As Object, ByVal e As RoutedEventArgs)
            Me.RaiseEvent(e)
        End RaiseEvent
    End Event

    ''' <summary>
    ''' Because the strategy is Direct, only handlers attached to this instance run, and the event
    ''' does not travel to parents or children. The source is set to this control.
    ''' </summary>
    Public Sub RaiseBlinkEvent()
        Dim Args As New RoutedEventArgs(UserControl_BlinkLed.BlinkEvent)
        Me.RaiseEvent(Args)
    End Sub

    ''' <summary>
    ''' Same pattern as RaiseBlinkEvent, but it targets the BlinkRed handlers.
    ''' </summary>
    Public Sub RaiseBlinkEventRed()
        Dim Args As New RoutedEventArgs(UserControl_BlinkLed.BlinkEventRed)
        Me.RaiseEvent(Args)
    End Sub

    ''' <summary>
    ''' Raises BlinkOff, which lets listeners show the LED as off.
    ''' </summary>
    Public Sub RaiseLedIsOffEvent()

        Dim Args As New RoutedEventArgs(UserControl_BlinkLed.BlinkOffEvent)

        Me.RaiseEvent(Args)
    End Sub

#Region "INotifyPropertyChanged"

    ''' <summary>
    ''' Event is fired when the value of a property changes
    ''' </summary>
    Public Event PropertyChanged _
                   As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' propertyName must match the property's name exactly, or a binding listening for it will not
    ''' refresh. With no subscribers, VB RaiseEvent does nothing.
    ''' </summary>
    Protected Sub OnPropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub

#End Region

End Class
