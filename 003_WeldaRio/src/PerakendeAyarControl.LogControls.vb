Imports DevExpress.XtraEditors
Imports WeldaRio.Utility

Partial Public Class PerakendeAyarControl
    Inherits XtraUserControl

    ' Event for when the control wants to request being closed

    ' ============ LOG SETTINGS CONTROLS ============
    Private WithEvents CheckEditLogEnabled As CheckEdit
    ''' <summary>
    ''' Unlike the Friend fields above, these log controls are Private, so only this class can reach
    ''' them. WithEvents still lets Handles clauses in this class bind to their events.
    ''' </summary>
    Private WithEvents CheckEditLogEmailEnabled As CheckEdit
    Private WithEvents SimpleButtonLogSave As SimpleButton
    Private WithEvents SimpleButtonLogTest As SimpleButton
    Private WithEvents SimpleButtonLogClose As SimpleButton
End Class
