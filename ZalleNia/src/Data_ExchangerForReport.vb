Namespace ZalleNia
''' <summary>
''' Every property below only reads or writes its own private field. There is no validation, no
''' change notification and no value derived from another member, so the code that fills an instance
''' keeps related members consistent. Fields that are never assigned keep the .NET defaults: 0 for
''' Integer and Double, False for Boolean and Nothing for String. Reading a member that was never
''' set therefore returns zero, False or Nothing rather than raising an error.
''' </summary>
Public Class Data_ExchangerForReport

    ''' <summary>
    ''' Stored as given. Nothing in this class compares it with Exchanger_Width or Bypass_Width, so
    ''' any check that the exchanger and bypass fit inside it belongs to the code that writes these
    ''' values.
    ''' </summary>
    Private _AvailableWidth As Double

    ''' <summary>
    ''' A String, so it holds Nothing until assigned; string operations on it need a null check such
    ''' as String.IsNullOrEmpty first.
    ''' </summary>
    Private _Exchanger_Type As String
    ''' <summary>
    ''' The count and the descriptive text on the next line are independent fields. Setting one
    ''' never rebuilds the other, so both have to be written together to stay in step.
    ''' </summary>
    Private _Exchanger_Quantity As Integer
    Private _Exchanger_QuantityAndSizes As String
    ''' <summary>
    ''' Width, length, height and opening height are four unrelated Doubles with no unit attached.
    ''' Nothing checks that the opening height stays within the height, so an inconsistent pair is
    ''' stored and read back as is.
    ''' </summary>
    Private _Exchanger_Width As Double
    Private _Exchanger_Length As Double
    Private _Exchanger_Height As Double
    Private _Exchanger_OpeningHeight As Double

    ''' <summary>
    ''' A flag only. Setting it to False leaves the three bypass fields below untouched, so anything
    ''' showing the bypass dimensions has to consult this flag first.
    ''' </summary>
    Private _Bypass As Boolean
    Private _Bypass_MaxAirVelocity As Double
    Private _Bypass_Height As Double
    Private _Bypass_Width As Double

    ''' <summary>
    ''' Kept next to the two Norm308 values, but this class computes nothing from it. The
    ''' pressure-dependent values further down are written directly by the caller.
    ''' </summary>
    Private _BarometricPressure As Double
    Private _Norm308_Capacity As Double
    Private _Norm308_Efficiency As Double

    ''' <summary>
    ''' Holds one airflow per suffix WT, WA, ZT and ZA. These are Integers, so a Double result has
    ''' to be converted before assignment. VB rounds half to even when it does so: 1234.5 becomes
    ''' 1234 and 1235.5 becomes 1236. A value above 2,147,483,647 throws an OverflowException.
    ''' </summary>
    Private _oWT_Airflow As Integer
    Private _oWA_Airflow As Integer
    Private _oZT_Airflow As Integer
    Private _oZA_Airflow As Integer
    ''' <summary>
    ''' This second airflow set has the same four suffixes as the one above. No member relates the
    ''' two sets, so each value is copied in separately and either set can be left at 0 while the
    ''' other is filled.
    ''' </summary>
    Private _oWT_Actualairflow As Integer
    Private _oWA_Actualairflow As Integer
    Private _oZT_Actualairflow As Integer
    Private _oZA_Actualairflow As Integer

    ''' <summary>
    ''' The state values are Doubles, kept in four parallel runs: temperature, water content, RH and
    ''' enthalpy. Each run lists the suffixes in the same WT, WA, ZT, ZA order. Adding a fifth
    ''' suffix means extending every run and adding a matching property for each.
    ''' </summary>
    Private _oWT_Temp As Double
    Private _oWA_Temp As Double
    Private _oZT_Temp As Double
    Private _oZA_Temp As Double
    Private _oWT_Watercontent As Double
    Private _oWA_Watercontent As Double
    Private _oZT_Watercontent As Double
    Private _oZA_Watercontent As Double
    ''' <summary>
    ''' RH is a plain Double with no range check. The writer decides whether it holds a fraction or
    ''' a percentage, so 55 and 0.55 are both accepted and returned unchanged.
    ''' </summary>
    Private _oWT_RH As Double
    Private _oWA_RH As Double
    Private _oZT_RH As Double
    Private _oZA_RH As Double
    Private _oWT_Enthalpy As Double
    Private _oWA_Enthalpy As Double
    Private _oZT_Enthalpy As Double
    Private _oZA_Enthalpy As Double

    ''' <summary>
    ''' The o2 set repeats the four suffixes for a second group of results. Its airflows and mass
    ''' flows are Integers and follow the same half-to-even conversion. Every other o2 value is a
    ''' Double and keeps its fraction.
    ''' </summary>
    Private _o2WT_Actualairflow As Integer
    Private _o2WA_Actualairflow As Integer
    Private _o2ZT_Actualairflow As Integer
    Private _o2ZA_Actualairflow As Integer
    ''' <summary>
    ''' Because mass flows are Integers, a computed value of 0.4 converts to 0 and 0.6 converts to
    ''' 1. Small flows therefore lose all resolution once stored here.
    ''' </summary>
    Private _o2WT_ActualairMassflow As Integer
    Private _o2WA_ActualairMassflow As Integer
    Private _o2ZT_ActualairMassflow As Integer
    Private _o2ZA_ActualairMassflow As Integer
    Private _o2WT_Temp As Double
    Private _o2WA_Temp As Double
    Private _o2ZT_Temp As Double
    Private _o2ZA_Temp As Double
    Private _o2WT_Watercontent As Double
    Private _o2WA_Watercontent As Double
    Private _o2ZT_Watercontent As Double
    Private _o2ZA_Watercontent As Double
    Private _o2WT_RH As Double
    Private _o2WA_RH As Double
    Private _o2ZT_RH As Double
    Private _o2ZA_RH As Double
    Private _o2WT_Enthalpy As Double
    Private _o2WA_Enthalpy As Double
    Private _o2ZT_Enthalpy As Double
    Private _o2ZA_Enthalpy As Double
    ''' <summary>
    ''' Velocities are not calculated here from the airflows and the exchanger dimensions. All four
    ''' have to be written explicitly, otherwise they read 0.
    ''' </summary>
    Private _o2WT_Airvelocity As Double
    Private _o2WA_Airvelocity As Double
    Private _o2ZT_Airvelocity As Double
    Private _o2ZA_Airvelocity As Double
    ''' <summary>
    ''' The plain pressure drop and the standard-condition pressure drop are separate fields.
    ''' Nothing converts one into the other using _BarometricPressure, so each of the eight values
    ''' is set on its own.
    ''' </summary>
    Private _o2WT_Pressdrop As Double
    Private _o2WA_Pressdrop As Double
    Private _o2ZT_Pressdrop As Double
    Private _o2ZA_Pressdrop As Double
    Private _o2WT_PressdropStandardCondition As Double
    Private _o2WA_PressdropStandardCondition As Double
    Private _o2ZT_PressdropStandardCondition As Double
    Private _o2ZA_PressdropStandardCondition As Double
    ''' <summary>
    ''' Dry and wet efficiency are stored side by side for each suffix. The class does not require
    ''' the wet value to differ from the dry one, nor either to stay within any range.
    ''' </summary>
    Private _o2WT_Efficiencydry As Double
    Private _o2WA_Efficiencydry As Double
    Private _o2ZT_Efficiencydry As Double
    Private _o2ZA_Efficiencydry As Double
    Private _o2WT_Efficiencywet As Double
    Private _o2WA_Efficiencywet As Double
    Private _o2ZT_Efficiencywet As Double
    Private _o2ZA_Efficiencywet As Double
    ''' <summary>
    ''' Heat recovery is likewise stored twice, dry and wet, for each of the four suffixes. It has
    ''' no link to the efficiency fields above, so changing an efficiency leaves these values as
    ''' they were.
    ''' </summary>
    Private _o2WT_Heatrecodry As Double
    Private _o2WA_Heatrecodry As Double
    Private _o2ZT_Heatrecodry As Double
    Private _o2ZA_Heatrecodry As Double
    Private _o2WT_Heatrecowet As Double
    Private _o2WA_Heatrecowet As Double
    Private _o2ZT_Heatrecowet As Double
    Private _o2ZA_Heatrecowet As Double
    ''' <summary>
    ''' Condensate exists only for the WA and ZT suffixes, so only two of the four streams can hold
    ''' a value for it. Any code that walks all four suffixes has to skip WT and ZA here.
    ''' </summary>
    Private _o2WA_Condens As Double
    Private _o2ZT_Condens As Double

    ''' <summary>
    ''' Price and weight are totals supplied by the caller. They are not summed from
    ''' Exchanger_Quantity or any other member, and they do not change when those members change.
    ''' </summary>
    Private _TotalPrice As Double
    Private _TotalWeight As Double


    ''' <summary>
    ''' Every property in this class has this shape: Get returns the field and Set overwrites it
    ''' with no check. Negative numbers, NaN or infinity are accepted and read back exactly as
    ''' written.
    ''' </summary>
    Public Property AvailableWidth() As Double
        Get
            Return _AvailableWidth
        End Get
        Set(ByVal value As Double)
            _AvailableWidth = value
        End Set
    End Property

    ''' <summary>
    ''' Returns Nothing when no type has been assigned.
    ''' </summary>
    Public Property Exchanger_Type() As String
        Get
            Return _Exchanger_Type
        End Get
        Set(ByVal value As String)
            _Exchanger_Type = value
        End Set
    End Property
    ''' <summary>
    ''' Writing a count here leaves Exchanger_QuantityAndSizes unchanged. A count of 0 or a negative
    ''' count is stored without complaint.
    ''' </summary>
    Public Property Exchanger_Quantity() As Integer
        Get
            Return _Exchanger_Quantity
        End Get
        Set(ByVal value As Integer)
            _Exchanger_Quantity = value
        End Set
    End Property
    ''' <summary>
    ''' Free text that may be Nothing. It is not parsed into Exchanger_Quantity or into any of the
    ''' dimension properties.
    ''' </summary>
    Public Property Exchanger_QuantityAndSizes() As String
        Get
            Return _Exchanger_QuantityAndSizes
        End Get
        Set(ByVal value As String)
            _Exchanger_QuantityAndSizes = value
        End Set
    End Property
    Public Property Exchanger_Width() As Double
        Get
            Return _Exchanger_Width
        End Get
        Set(ByVal value As Double)
            _Exchanger_Width = value
        End Set
    End Property
    Public Property Exchanger_Length() As Double
        Get
            Return _Exchanger_Length
        End Get
        Set(ByVal value As Double)
            _Exchanger_Length = value
        End Set
    End Property
    Public Property Exchanger_Height() As Double
        Get
            Return _Exchanger_Height
        End Get
        Set(ByVal value As Double)
            _Exchanger_Height = value
        End Set
    End Property
    ''' <summary>
    ''' No check keeps this at or below Exchanger_Height; both values are returned exactly as they
    ''' were written.
    ''' </summary>
    Public Property Exchanger_OpeningHeight() As Double
        Get
            Return _Exchanger_OpeningHeight
        End Get
        Set(ByVal value As Double)
            _Exchanger_OpeningHeight = value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to False, so an instance that never had this set reports no bypass even if the
    ''' bypass dimensions were filled.
    ''' </summary>
    Public Property Bypass() As Boolean
        Get
            Return _Bypass
        End Get
        Set(ByVal value As Boolean)
            _Bypass = value
        End Set
    End Property
    ''' <summary>
    ''' Stored only; Bypass_Height and Bypass_Width are not computed from this limit here.
    ''' </summary>
    Public Property Bypass_MaxAirVelocity() As Double
        Get
            Return _Bypass_MaxAirVelocity
        End Get
        Set(ByVal value As Double)
            _Bypass_MaxAirVelocity = value
        End Set
    End Property
    Public Property Bypass_Height() As Double
        Get
            Return _Bypass_Height
        End Get
        Set(ByVal value As Double)
            _Bypass_Height = value
        End Set
    End Property
    Public Property Bypass_Width() As Double
        Get
            Return _Bypass_Width
        End Get
        Set(ByVal value As Double)
            _Bypass_Width = value
        End Set
    End Property

    Public Property BarometricPressure() As Double
        Get
            Return _BarometricPressure
        End Get
        Set(ByVal value As Double)
            _BarometricPressure = value
        End Set
    End Property
    ''' <summary>
    ''' Returned as written, with no relation enforced to the per-suffix dry or wet efficiencies
    ''' further down.
    ''' </summary>
    Public Property Norm308_Capacity() As Double
        Get
            Return _Norm308_Capacity
        End Get
        Set(ByVal value As Double)
            _Norm308_Capacity = value
        End Set
    End Property
    Public Property Norm308_Efficiency() As Double
        Get
            Return _Norm308_Efficiency
        End Get
        Set(ByVal value As Double)
            _Norm308_Efficiency = value
        End Set
    End Property


    Public Property oWT_Airflow() As Integer
        Get
            Return _oWT_Airflow
        End Get
        Set(ByVal value As Integer)
            _oWT_Airflow = value
        End Set
    End Property
    Public Property oWA_Airflow() As Integer
        Get
            Return _oWA_Airflow
        End Get
        Set(ByVal value As Integer)
            _oWA_Airflow = value
        End Set
    End Property
    Public Property oZT_Airflow() As Integer
        Get
            Return _oZT_Airflow
        End Get
        Set(ByVal value As Integer)
            _oZT_Airflow = value
        End Set
    End Property
    Public Property oZA_Airflow() As Integer
        Get
            Return _oZA_Airflow
        End Get
        Set(ByVal value As Integer)
            _oZA_Airflow = value
        End Set
    End Property
    ''' <summary>
    ''' Independent of oWT_Airflow. Both can hold different values, and reading one never consults
    ''' the other.
    ''' </summary>
    Public Property oWT_Actualairflow() As Integer
        Get
            Return _oWT_Actualairflow
        End Get
        Set(ByVal value As Integer)
            _oWT_Actualairflow = value
        End Set
    End Property
    Public Property oWA_Actualairflow() As Integer
        Get
            Return _oWA_Actualairflow
        End Get
        Set(ByVal value As Integer)
            _oWA_Actualairflow = value
        End Set
    End Property
    Public Property oZT_Actualairflow() As Integer
        Get
            Return _oZT_Actualairflow
        End Get
        Set(ByVal value As Integer)
            _oZT_Actualairflow = value
        End Set
    End Property
    Public Property oZA_Actualairflow() As Integer
        Get
            Return _oZA_Actualairflow
        End Get
        Set(ByVal value As Integer)
            _oZA_Actualairflow = value
        End Set
    End Property
    Public Property oWT_Temp() As Double
        Get
            Return _oWT_Temp
        End Get
        Set(ByVal value As Double)
            _oWT_Temp = value
        End Set
    End Property
    Public Property oWA_Temp() As Double
        Get
            Return _oWA_Temp
        End Get
        Set(ByVal value As Double)
            _oWA_Temp = value
        End Set
    End Property
    Public Property oZT_Temp() As Double
        Get
            Return _oZT_Temp
        End Get
        Set(ByVal value As Double)
            _oZT_Temp = value
        End Set
    End Property
    Public Property oZA_Temp() As Double
        Get
            Return _oZA_Temp
        End Get
        Set(ByVal value As Double)
            _oZA_Temp = value
        End Set
    End Property

    Public Property oWT_Watercontent() As Double
        Get
            Return _oWT_Watercontent
        End Get
        Set(ByVal value As Double)
            _oWT_Watercontent = value
        End Set
    End Property
    Public Property oWA_Watercontent() As Double
        Get
            Return _oWA_Watercontent
        End Get
        Set(ByVal value As Double)
            _oWA_Watercontent = value
        End Set
    End Property
    Public Property oZT_Watercontent() As Double
        Get
            Return _oZT_Watercontent
        End Get
        Set(ByVal value As Double)
            _oZT_Watercontent = value
        End Set
    End Property
    Public Property oZA_Watercontent() As Double
        Get
            Return _oZA_Watercontent
        End Get
        Set(ByVal value As Double)
            _oZA_Watercontent = value
        End Set
    End Property
    Public Property oWT_RH() As Double
        Get
            Return _oWT_RH
        End Get
        Set(ByVal value As Double)
            _oWT_RH = value
        End Set
    End Property
    Public Property oWA_RH() As Double
        Get
            Return _oWA_RH
        End Get
        Set(ByVal value As Double)
            _oWA_RH = value
        End Set
    End Property
    Public Property oZT_RH() As Double
        Get
            Return _oZT_RH
        End Get
        Set(ByVal value As Double)
            _oZT_RH = value
        End Set
    End Property
    Public Property oZA_RH() As Double
        Get
            Return _oZA_RH
        End Get
        Set(ByVal value As Double)
            _oZA_RH = value
        End Set
    End Property
    ''' <summary>
    ''' Enthalpy is stored directly rather than computed from the temperature and water content of
    ''' the same suffix, so all three have to be written for them to agree.
    ''' </summary>
    Public Property oWT_Enthalpy() As Double
        Get
            Return _oWT_Enthalpy
        End Get
        Set(ByVal value As Double)
            _oWT_Enthalpy = value
        End Set
    End Property
    Public Property oWA_Enthalpy() As Double
        Get
            Return _oWA_Enthalpy
        End Get
        Set(ByVal value As Double)
            _oWA_Enthalpy = value
        End Set
    End Property
    Public Property oZT_Enthalpy() As Double
        Get
            Return _oZT_Enthalpy
        End Get
        Set(ByVal value As Double)
            _oZT_Enthalpy = value
        End Set
    End Property
    Public Property oZA_Enthalpy() As Double
        Get
            Return _oZA_Enthalpy
        End Get
        Set(ByVal value As Double)
            _oZA_Enthalpy = value
        End Set
    End Property
    Public Property o2WT_Actualairflow() As Integer
        Get
            Return _o2WT_Actualairflow
        End Get
        Set(ByVal value As Integer)
            _o2WT_Actualairflow = value
        End Set
    End Property
    Public Property o2WA_Actualairflow() As Integer
        Get
            Return _o2WA_Actualairflow
        End Get
        Set(ByVal value As Integer)
            _o2WA_Actualairflow = value
        End Set
    End Property
    Public Property o2ZT_Actualairflow() As Integer
        Get
            Return _o2ZT_Actualairflow
        End Get
        Set(ByVal value As Integer)
            _o2ZT_Actualairflow = value
        End Set
    End Property
    Public Property o2ZA_Actualairflow() As Integer
        Get
            Return _o2ZA_Actualairflow
        End Get
        Set(ByVal value As Integer)
            _o2ZA_Actualairflow = value
        End Set
    End Property
    ''' <summary>
    ''' Returns an Integer, so a format string asking for decimals shows only zeros after the point,
    ''' for example 1250.00.
    ''' </summary>
    Public Property o2WT_ActualairMassflow() As Integer
        Get
            Return _o2WT_ActualairMassflow
        End Get
        Set(ByVal value As Integer)
            _o2WT_ActualairMassflow = value
        End Set
    End Property
    Public Property o2WA_ActualairMassflow() As Integer
        Get
            Return _o2WA_ActualairMassflow
        End Get
        Set(ByVal value As Integer)
            _o2WA_ActualairMassflow = value
        End Set
    End Property
    Public Property o2ZT_ActualairMassflow() As Integer
        Get
            Return _o2ZT_ActualairMassflow
        End Get
        Set(ByVal value As Integer)
            _o2ZT_ActualairMassflow = value
        End Set
    End Property
    Public Property o2ZA_ActualairMassflow() As Integer
        Get
            Return _o2ZA_ActualairMassflow
        End Get
        Set(ByVal value As Integer)
            _o2ZA_ActualairMassflow = value
        End Set
    End Property
    Public Property o2WT_Temp() As Double
        Get
            Return _o2WT_Temp
        End Get
        Set(ByVal value As Double)
            _o2WT_Temp = value
        End Set
    End Property
    Public Property o2WA_Temp() As Double
        Get
            Return _o2WA_Temp
        End Get
        Set(ByVal value As Double)
            _o2WA_Temp = value
        End Set
    End Property
    Public Property o2ZT_Temp() As Double
        Get
            Return _o2ZT_Temp
        End Get
        Set(ByVal value As Double)
            _o2ZT_Temp = value
        End Set
    End Property
    Public Property o2ZA_Temp() As Double
        Get
            Return _o2ZA_Temp
        End Get
        Set(ByVal value As Double)
            _o2ZA_Temp = value
        End Set
    End Property
    Public Property o2WT_Watercontent() As Double
        Get
            Return _o2WT_Watercontent
        End Get
        Set(ByVal value As Double)
            _o2WT_Watercontent = value
        End Set
    End Property
    Public Property o2WA_Watercontent() As Double
        Get
            Return _o2WA_Watercontent
        End Get
        Set(ByVal value As Double)
            _o2WA_Watercontent = value
        End Set
    End Property
    Public Property o2ZT_Watercontent() As Double
        Get
            Return _o2ZT_Watercontent
        End Get
        Set(ByVal value As Double)
            _o2ZT_Watercontent = value
        End Set
    End Property
    Public Property o2ZA_Watercontent() As Double
        Get
            Return _o2ZA_Watercontent
        End Get
        Set(ByVal value As Double)
            _o2ZA_Watercontent = value
        End Set
    End Property
    Public Property o2WT_RH() As Double
        Get
            Return _o2WT_RH
        End Get
        Set(ByVal value As Double)
            _o2WT_RH = value
        End Set
    End Property
    Public Property o2WA_RH() As Double
        Get
            Return _o2WA_RH
        End Get
        Set(ByVal value As Double)
            _o2WA_RH = value
        End Set
    End Property
    Public Property o2ZT_RH() As Double
        Get
            Return _o2ZT_RH
        End Get
        Set(ByVal value As Double)
            _o2ZT_RH = value
        End Set
    End Property
    Public Property o2ZA_RH() As Double
        Get
            Return _o2ZA_RH
        End Get
        Set(ByVal value As Double)
            _o2ZA_RH = value
        End Set
    End Property
    Public Property o2WT_Enthalpy() As Double
        Get
            Return _o2WT_Enthalpy
        End Get
        Set(ByVal value As Double)
            _o2WT_Enthalpy = value
        End Set
    End Property
    Public Property o2WA_Enthalpy() As Double
        Get
            Return _o2WA_Enthalpy
        End Get
        Set(ByVal value As Double)
            _o2WA_Enthalpy = value
        End Set
    End Property
    Public Property o2ZT_Enthalpy() As Double
        Get
            Return _o2ZT_Enthalpy
        End Get
        Set(ByVal value As Double)
            _o2ZT_Enthalpy = value
        End Set
    End Property
    Public Property o2ZA_Enthalpy() As Double
        Get
            Return _o2ZA_Enthalpy
        End Get
        Set(ByVal value As Double)
            _o2ZA_Enthalpy = value
        End Set
    End Property

    Public Property o2WT_Airvelocity() As Double
        Get
            Return _o2WT_Airvelocity
        End Get
        Set(ByVal value As Double)
            _o2WT_Airvelocity = value
        End Set
    End Property
    Public Property o2WA_Airvelocity() As Double
        Get
            Return _o2WA_Airvelocity
        End Get
        Set(ByVal value As Double)
            _o2WA_Airvelocity = value
        End Set
    End Property
    Public Property o2ZT_Airvelocity() As Double
        Get
            Return _o2ZT_Airvelocity
        End Get
        Set(ByVal value As Double)
            _o2ZT_Airvelocity = value
        End Set
    End Property
    Public Property o2ZA_Airvelocity() As Double
        Get
            Return _o2ZA_Airvelocity
        End Get
        Set(ByVal value As Double)
            _o2ZA_Airvelocity = value
        End Set
    End Property

    Public Property o2WT_Pressdrop() As Double
        Get
            Return _o2WT_Pressdrop
        End Get
        Set(ByVal value As Double)
            _o2WT_Pressdrop = value
        End Set
    End Property
    Public Property o2WA_Pressdrop() As Double
        Get
            Return _o2WA_Pressdrop
        End Get
        Set(ByVal value As Double)
            _o2WA_Pressdrop = value
        End Set
    End Property
    Public Property o2ZT_Pressdrop() As Double
        Get
            Return _o2ZT_Pressdrop
        End Get
        Set(ByVal value As Double)
            _o2ZT_Pressdrop = value
        End Set
    End Property
    Public Property o2ZA_Pressdrop() As Double
        Get
            Return _o2ZA_Pressdrop
        End Get
        Set(ByVal value As Double)
            _o2ZA_Pressdrop = value
        End Set
    End Property

    ''' <summary>
    ''' Returned independently of o2WT_Pressdrop; whether the two differ depends only on what the
    ''' caller wrote into each.
    ''' </summary>
    Public Property o2WT_PressdropStandardCondition() As Double
        Get
            Return _o2WT_PressdropStandardCondition
        End Get
        Set(ByVal value As Double)
            _o2WT_PressdropStandardCondition = value
        End Set
    End Property
    Public Property o2WA_PressdropStandardCondition() As Double
        Get
            Return _o2WA_PressdropStandardCondition
        End Get
        Set(ByVal value As Double)
            _o2WA_PressdropStandardCondition = value
        End Set
    End Property
    Public Property o2ZT_PressdropStandardCondition() As Double
        Get
            Return _o2ZT_PressdropStandardCondition
        End Get
        Set(ByVal value As Double)
            _o2ZT_PressdropStandardCondition = value
        End Set
    End Property
    Public Property o2ZA_PressdropStandardCondition() As Double
        Get
            Return _o2ZA_PressdropStandardCondition
        End Get
        Set(ByVal value As Double)
            _o2ZA_PressdropStandardCondition = value
        End Set
    End Property

    Public Property o2WT_Efficiencydry() As Double
        Get
            Return _o2WT_Efficiencydry
        End Get
        Set(ByVal value As Double)
            _o2WT_Efficiencydry = value
        End Set
    End Property
    Public Property o2WA_Efficiencydry() As Double
        Get
            Return _o2WA_Efficiencydry
        End Get
        Set(ByVal value As Double)
            _o2WA_Efficiencydry = value
        End Set
    End Property
    Public Property o2ZT_Efficiencydry() As Double
        Get
            Return _o2ZT_Efficiencydry
        End Get
        Set(ByVal value As Double)
            _o2ZT_Efficiencydry = value
        End Set
    End Property
    Public Property o2ZA_Efficiencydry() As Double
        Get
            Return _o2ZA_Efficiencydry
        End Get
        Set(ByVal value As Double)
            _o2ZA_Efficiencydry = value
        End Set
    End Property

    ''' <summary>
    ''' The wet value sits beside o2WT_Efficiencydry without any ordering rule, so the wet value may
    ''' be smaller than, equal to or larger than the dry one.
    ''' </summary>
    Public Property o2WT_Efficiencywet() As Double
        Get
            Return _o2WT_Efficiencywet
        End Get
        Set(ByVal value As Double)
            _o2WT_Efficiencywet = value
        End Set
    End Property
    Public Property o2WA_Efficiencywet() As Double
        Get
            Return _o2WA_Efficiencywet
        End Get
        Set(ByVal value As Double)
            _o2WA_Efficiencywet = value
        End Set
    End Property
    Public Property o2ZT_Efficiencywet() As Double
        Get
            Return _o2ZT_Efficiencywet
        End Get
        Set(ByVal value As Double)
            _o2ZT_Efficiencywet = value
        End Set
    End Property
    Public Property o2ZA_Efficiencywet() As Double
        Get
            Return _o2ZA_Efficiencywet
        End Get
        Set(ByVal value As Double)
            _o2ZA_Efficiencywet = value
        End Set
    End Property

    Public Property o2WT_Heatrecodry() As Double
        Get
            Return _o2WT_Heatrecodry
        End Get
        Set(ByVal value As Double)
            _o2WT_Heatrecodry = value
        End Set
    End Property
    Public Property o2WA_Heatrecodry() As Double
        Get
            Return _o2WA_Heatrecodry
        End Get
        Set(ByVal value As Double)
            _o2WA_Heatrecodry = value
        End Set
    End Property
    Public Property o2ZT_Heatrecodry() As Double
        Get
            Return _o2ZT_Heatrecodry
        End Get
        Set(ByVal value As Double)
            _o2ZT_Heatrecodry = value
        End Set
    End Property
    Public Property o2ZA_Heatrecodry() As Double
        Get
            Return _o2ZA_Heatrecodry
        End Get
        Set(ByVal value As Double)
            _o2ZA_Heatrecodry = value
        End Set
    End Property

    Public Property o2WT_Heatrecowet() As Double
        Get
            Return _o2WT_Heatrecowet
        End Get
        Set(ByVal value As Double)
            _o2WT_Heatrecowet = value
        End Set
    End Property
    Public Property o2WA_Heatrecowet() As Double
        Get
            Return _o2WA_Heatrecowet
        End Get
        Set(ByVal value As Double)
            _o2WA_Heatrecowet = value
        End Set
    End Property
    Public Property o2ZT_Heatrecowet() As Double
        Get
            Return _o2ZT_Heatrecowet
        End Get
        Set(ByVal value As Double)
            _o2ZT_Heatrecowet = value
        End Set
    End Property
    Public Property o2ZA_Heatrecowet() As Double
        Get
            Return _o2ZA_Heatrecowet
        End Get
        Set(ByVal value As Double)
            _o2ZA_Heatrecowet = value
        End Set
    End Property

    ''' <summary>
    ''' Only WA and ZT have a Condens property; there is no matching property for WT or ZA.
    ''' </summary>
    Public Property o2WA_Condens() As Double
        Get
            Return _o2WA_Condens
        End Get
        Set(ByVal value As Double)
            _o2WA_Condens = value
        End Set
    End Property
    Public Property o2ZT_Condens() As Double
        Get
            Return _o2ZT_Condens
        End Get
        Set(ByVal value As Double)
            _o2ZT_Condens = value
        End Set
    End Property

    ''' <summary>
    ''' A plain Double, so any currency rounding is left to the caller. For example, 0.1 + 0.2 is
    ''' stored as 0.30000000000000004 unless it is rounded before assignment.
    ''' </summary>
    Public Property TotalPrice() As Double
        Get
            Return _TotalPrice
        End Get
        Set(ByVal value As Double)
            _TotalPrice = value
        End Set
    End Property
    ''' <summary>
    ''' Like TotalPrice, it is read back exactly as written and never recomputed when the quantity
    ''' or the dimensions change.
    ''' </summary>
    Public Property TotalWeight() As Double
        Get
            Return _TotalWeight
        End Get
        Set(ByVal value As Double)
            _TotalWeight = value
        End Set
    End Property

End Class
End Namespace
