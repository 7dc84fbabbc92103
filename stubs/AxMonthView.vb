' Stand-in for the ActiveX MonthView (AxMSComCtl2.AxMonthView), which cannot be had here (no
' COM). It hands on to Windows Forms' MonthCalendar with only what Form10 uses.
Namespace Global.AxMSComCtl2

    Public Class DMonthViewEvents_DateClickEvent
        Public DateClicked As Date

        Public Sub New(ByVal DateClicked As Date)
            Me.DateClicked = DateClicked
        End Sub
    End Class

    Public Delegate Sub DMonthViewEvents_DateClickEventHandler(ByVal sender As Object, ByVal e As DMonthViewEvents_DateClickEvent)

    Public Class AxMonthView
        Inherits MonthCalendar
        Implements ComponentModel.ISupportInitialize

        ' Raised when the user clicks a day.
        Public Event DateClick As DMonthViewEvents_DateClickEventHandler

        Public Sub New()
            MaxSelectionCount = 1
            ' Mono's MonthCalendar draws no days at the default 8.25 pt; at 8 pt it does.
            Font = New Font(Font.FontFamily, 8.0!)
        End Sub

        ' The ActiveX control's saved state; this stand-in keeps none.
        Public Property OcxState() As AxHost.State

        Public Property Value() As Date
            Get
                Return SelectionStart
            End Get
            Set(ByVal v As Date)
                SetDate(v)
            End Set
        End Property

        Protected Overrides Sub OnDateSelected(ByVal drevent As DateRangeEventArgs)
            MyBase.OnDateSelected(drevent)
            RaiseEvent DateClick(Me, New DMonthViewEvents_DateClickEvent(drevent.Start))
        End Sub

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
