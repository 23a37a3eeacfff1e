''' <summary>
''' Holds one pair of integers, Temperature and Rnominal, set together by the constructor or
''' separately through the properties, which store and return them without checking or converting.
''' </summary>
Public Class NTCPoint
    Private vTemperature As Int32
    Private vRnominal As Int32

    Public Property Temperature() As Integer
        Get
            Return vTemperature
        End Get
        Set(ByVal value As Integer)
            vTemperature = value
        End Set
    End Property

    Public Property Rnominal() As Integer
        Get
            Return vRnominal
        End Get
        Set(ByVal value As Integer)
            vRnominal = value
        End Set
    End Property

    Public Sub New(Temp As Int32, Rnominal As Int32)
        vTemperature = Temp
        vRnominal = Rnominal
    End Sub

End Class
