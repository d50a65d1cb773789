' Stand-in for the automatic updater component on the shop manager's main window. No update
' server exists here: a check finds no update and records when it looked.
Namespace Updater

    Public Class AutomaticUpdater
        Inherits System.ComponentModel.Component

        Public Property LastCheckDate As Date

        ''' <summary>Checks for an update now; there is never one.</summary>
        Public Function ForceCheckForUpdate() As Boolean
            LastCheckDate = Now
            Return False
        End Function

    End Class

End Namespace
