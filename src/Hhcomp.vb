' Pairs a text label with a CategoryCommon value through read-write properties that store and
' return their backing fields unchanged.
Imports System.Xml.Serialization

Public Class Hhcomp
    Private _label As String
    Private _category As CategoryCommon

    Public Property label() As String
        Get
            Return _label
        End Get
        Set(value As String)
            _label = value
        End Set
    End Property

    ''' <summary>
    ''' Any value is accepted, including Nothing, and handed back as stored.
    ''' </summary>
    Public Property category() As CategoryCommon
        Get
            Return _category
        End Get
        Set(value As CategoryCommon)
            _category = value
        End Set
    End Property
End Class
