''' <summary>
''' The category of a dimension; it holds no values of its own.
''' </summary>
Public Class CategoryCommon
End Class
