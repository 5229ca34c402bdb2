''' <summary>
''' Holds a text label paired with a CategoryCommon category, without any logic.
''' </summary>
Public Class Asyl_app

#Region "Properties"
    Public Property label As String
    Public Property category As CategoryCommon
#End Region

End Class
