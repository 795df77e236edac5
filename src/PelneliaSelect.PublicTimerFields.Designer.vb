Partial Public Class PelneliaSelect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Unlike the Friend timers, this one and the other Public timers can be started, stopped
    ''' or retuned by code outside this assembly, so narrowing their access breaks such callers.
    ''' </summary>
    Public WithEvents Timer8 As System.Windows.Forms.Timer
    Public WithEvents Timer9 As System.Windows.Forms.Timer
    Public WithEvents Timer10 As System.Windows.Forms.Timer
    Public WithEvents Timer11 As System.Windows.Forms.Timer
    Public WithEvents Timer12 As System.Windows.Forms.Timer
    Public WithEvents Timer13 As System.Windows.Forms.Timer
    Public WithEvents Timer14 As System.Windows.Forms.Timer

End Class
