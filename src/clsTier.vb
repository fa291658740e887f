Friend Class clsTier

    'clsTier contains the conversion specifications for a certain
    '   band or "tier" of a conversion equation.


    Private LoclMinCap As Integer 'minimum boundary of the tier
    Private LoclMaxCap As Integer 'maximum boundary of the tier
    Private LocdSlope As Double  'coefficient of the tier conversion

    Private LocsUnits As String 'units to output according to the conversion
    Private LocsSlopeName As String 'name of the slope conversion (dollars per ton per year, e.g.)


    ''' <summary>
    ''' Only stores the values; nothing checks that lMin is at most lMax, so callers must pass them
    ''' in order.
    ''' </summary>
    Public Sub Define(ByRef lMin As Integer, ByRef lMax As Integer, ByRef dSlope As Double)

        'define the tier limits and slope coefficient
        LoclMinCap = lMin
        LoclMaxCap = lMax
        LocdSlope = dSlope

    End Sub

    Public ReadOnly Property MinCap() As Integer
        Get
            MinCap = LoclMinCap
        End Get
    End Property

    Public ReadOnly Property MaxCap() As Integer
        Get
            MaxCap = LoclMaxCap
        End Get
    End Property

    Public ReadOnly Property Slope() As Double
        Get
            Slope = LocdSlope
        End Get
    End Property

    Public Property Units() As String
        Get
            Units = LocsUnits
        End Get
        Set(ByVal u As String)
            ' Trimmed on store, so "  tons " is kept and returned as "tons".
            LocsUnits = Trim(u)
        End Set
    End Property

    Public Property SlopeName() As String
        Get
            SlopeName = LocsSlopeName
        End Get
        Set(ByVal u As String)
            LocsSlopeName = Trim(u)
        End Set
    End Property

End Class
