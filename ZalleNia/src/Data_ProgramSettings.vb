Namespace ZalleNia
''' <summary>
''' A settings holder in which each property reads or writes one private field with no validation. A
''' new instance starts with CalculationType at TS, every Integer at 0 and both reference
''' temperatures at 0 until the caller fills them.
''' </summary>
Public Class Data_ProgramSettings

    ''' <summary>
    ''' Typed as the nested enum, so code outside this class refers to the type as
    ''' Data_ProgramSettings.WisselaarModel.
    ''' </summary>
    Private _CalculationType As WisselaarModel
    ''' <summary>
    ''' Two separate whole-number delays. The class attaches no unit to them and never compares
    ''' them, so either may be the larger one.
    ''' </summary>
    Private _CalculationDelay1 As Integer
    Private _CalculationDelay2 As Integer
    ''' <summary>
    ''' The inputs for the WT, WA, ZT and ZA suffixes are Integers, so a temperature of 21.5 cannot
    ''' be held exactly. An implicit conversion rounds half to even, storing 22 for 21.5 and 20 for
    ''' 20.5.
    ''' </summary>
    Private _iWT_Temp As Integer
    Private _iWT_RH As Integer
    Private _iWA_Temp As Integer
    Private _iWA_RH As Integer
    Private _iZT_Temp As Integer
    Private _iZT_RH As Integer
    Private _iZA_Temp As Integer
    Private _iZA_RH As Integer
    ''' <summary>
    ''' Unlike the Integer inputs above, the two reference temperatures are Doubles and keep their
    ''' fractions.
    ''' </summary>
    Private _AirdensityWinterRefTemp As Double
    Private _AirdensityZomerRefTemp As Double

    ''' <summary>
    ''' Members take implicit values 0 to 5 in declared order, from TS = 0 through GSKombi = 5.
    ''' Inserting or reordering a member changes the number behind every later name, which matters
    ''' wherever the value is saved or compared as a number.
    ''' </summary>
    Public Enum WisselaarModel
        TS
        TSK
        TST
        GS
        GSK
        GSKombi
    End Enum

    Public Property CalculationType As WisselaarModel
        Get
            Return _CalculationType
        End Get
        Set(ByVal value As WisselaarModel)
            _CalculationType = value
        End Set
    End Property
    Public Property CalculationDelay1 As Integer
        Get
            Return _CalculationDelay1
        End Get
        Set(ByVal value As Integer)
            _CalculationDelay1 = value
        End Set
    End Property
    Public Property CalculationDelay2 As Integer
        Get
            Return _CalculationDelay2
        End Get
        Set(ByVal value As Integer)
            _CalculationDelay2 = value
        End Set
    End Property

    Public Property iWT_Temp As Integer
        Get
            Return _iWT_Temp
        End Get
        Set(ByVal value As Integer)
            _iWT_Temp = value
        End Set
    End Property
    Public Property iWT_RH As Integer
        Get
            Return _iWT_RH
        End Get
        Set(ByVal value As Integer)
            _iWT_RH = value
        End Set
    End Property
    Public Property iWA_Temp As Integer
        Get
            Return _iWA_Temp
        End Get
        Set(ByVal value As Integer)
            _iWA_Temp = value
        End Set
    End Property
    Public Property iWA_RH As Integer
        Get
            Return _iWA_RH
        End Get
        Set(ByVal value As Integer)
            _iWA_RH = value
        End Set
    End Property

    Public Property iZT_Temp As Integer
        Get
            Return _iZT_Temp
        End Get
        Set(ByVal value As Integer)
            _iZT_Temp = value
        End Set
    End Property
    Public Property iZT_RH As Integer
        Get
            Return _iZT_RH
        End Get
        Set(ByVal value As Integer)
            _iZT_RH = value
        End Set
    End Property
    Public Property iZA_Temp As Integer
        Get
            Return _iZA_Temp
        End Get
        Set(ByVal value As Integer)
            _iZA_Temp = value
        End Set
    End Property
    Public Property iZA_RH As Integer
        Get
            Return _iZA_RH
        End Get
        Set(ByVal value As Integer)
            _iZA_RH = value
        End Set
    End Property

    Public Property AirdensityWinterRefTemp As Double
        Get
            Return _AirdensityWinterRefTemp
        End Get
        Set(ByVal value As Double)
            _AirdensityWinterRefTemp = value
        End Set
    End Property
    Public Property AirdensityZomerRefTemp As Double
        Get
            Return _AirdensityZomerRefTemp
        End Get
        Set(ByVal value As Double)
            _AirdensityZomerRefTemp = value
        End Set
    End Property

End Class
End Namespace
