Namespace ZalleNia
''' <summary>
''' Each property only reads and writes its private field. The Doubles start at 0 and WTWX_Type at
''' Nothing, so a new instance describes no usable type until all five are set.
''' </summary>
Public Class Data_ExchangerTypes
    Private _WTWX_Type As String
    Private _WTWX_Lengte As Double
    Private _WTWX_Hoogte As Double
    Private _WTWX_OpeningsHoogte As Double
    Private _WTWX_MaxBreedtee As Double

    Public Property WTWX_Type As String
        Get
            Return _WTWX_Type
        End Get
        Set(value As String)
            _WTWX_Type = value
        End Set
    End Property

    Public Property WTWX_Lengte As Double
        Get
            Return _WTWX_Lengte
        End Get
        Set(value As Double)
            _WTWX_Lengte = value
        End Set
    End Property

    Public Property WTWX_Hoogte As Double
        Get
            Return _WTWX_Hoogte
        End Get
        Set(value As Double)
            _WTWX_Hoogte = value
        End Set
    End Property

    Public Property WTWX_OpeningsHoogte As Double
        Get
            Return _WTWX_OpeningsHoogte
        End Get
        Set(value As Double)
            _WTWX_OpeningsHoogte = value
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes _WTWX_MaxBreedtee; code that touches the field directly has to use that
    ''' spelling, not the property name.
    ''' </summary>
    Public Property WTWX_MaxBreedte As Double
        Get
            Return _WTWX_MaxBreedtee
        End Get
        Set(value As Double)
            _WTWX_MaxBreedtee = value
        End Set
    End Property

End Class
End Namespace
