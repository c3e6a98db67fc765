''' <summary>
''' The charts report for the sr-SP-Latn language setting: SMS_Charts under that name.
''' </summary>
Public Class SMS_Charts_sr_SP_Latn
    Inherits SMS_Charts
End Class
