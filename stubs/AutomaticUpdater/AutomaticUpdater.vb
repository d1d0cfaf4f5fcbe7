' Stand-in for the wyDay AutomaticUpdater control (not served by any registry). The update
' service it would ask can't be reached from this copy, so a check never finds an update.
Imports System.ComponentModel

Namespace Global.wyDay.Controls

    Public Class AutomaticUpdater
        Inherits Control
        Implements ISupportInitialize

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public Property ContainerForm As Form
        Public Property GUID As String
        Public Property wyUpdateCommandline As String

        ''' <summary>Checks now; True when a newer version is there to install. Never here.</summary>
        Public Function ForceCheckForUpdate() As Boolean
            Return False
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
