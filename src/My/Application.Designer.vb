Option Strict On
Option Explicit On

Namespace My

    ' The start: frmH0562QF is the main form, and the program ends when it closes.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.JanLabels.frmH0562QF
        End Sub

    End Class

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module MySettingsProperty

        Friend ReadOnly Property Settings() As Global.JanLabels.My.MySettings
            Get
                Return Global.JanLabels.My.MySettings.Default
            End Get
        End Property

    End Module

End Namespace
