' Stands in for DevExpress.XtraEditors.MarqueeProgressBarControl: a bar that moves while work of
' unknown length runs, here a Windows Forms ProgressBar in marquee style that Properties.Stopped
' halts.
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Class MarqueeProgressBarControl
        Inherits ProgressBar

        Private ReadOnly _properties As New RepositoryItemMarqueeProgressBar()

        Public Sub New()
            Style = ProgressBarStyle.Marquee
            AddHandler _properties.PropertiesChanged, Sub(s, e) ApplyProperties()
        End Sub

        Public ReadOnly Property Properties As RepositoryItemMarqueeProgressBar
            Get
                Return _properties
            End Get
        End Property

        ''' <summary>The title shown on the bar when Properties.ShowTitle is set.</summary>
        Public Property EditValue As Object

        Private Sub ApplyProperties()
            Style = If(_properties.Stopped, ProgressBarStyle.Blocks, ProgressBarStyle.Marquee)
            TabStop = _properties.AllowFocused
        End Sub
    End Class

End Namespace
