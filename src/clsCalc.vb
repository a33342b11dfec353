''' <summary>
''' Inputs are kept as strings and parsed on every call, so an empty or non-numeric value makes any
''' calculation that reads it throw. Only Reifenumfang checks first that its inputs are numbers.
''' </summary>
Public Class clsCalc
    Private Kettenrad As String
    Private Reifenbreite As String
    Private Reifenquerschnitt As String
    Private Radumfang As String
    Private Primaer As String
    Private Sekundaer As String
    Private Ritzel As String
    Private Raddurchmesser As String
    Private Maxdrehzahl As String
    Private Nenndrehzahl As String
    ''' <summary>
    ''' Gear ratio that Vmx and Vnn pass on; it is the only calculation input held as a Double, and
    ''' it is set through Gng.
    ''' </summary>
    Private Gang As Double
    ''' <summary>
    ''' Engine speed that Vnn passes to Vnenn as its rpm.
    ''' </summary>
    Private Drehzahl As Double
    ''' <summary>
    ''' gang_neu and gang_alt feed Schaltdz; inside Schaltdrehzahl, parameters of the same names
    ''' hide these fields.
    ''' </summary>
    Private gang_neu As Double
    Private gang_alt As Double


#Region "Properties"

    Public Property Kettenr() As String
        Get
            Return Kettenrad
        End Get
        Set(ByVal Value As String)
            Kettenrad = Value
        End Set
    End Property

    Public Property Reifenbr() As String
        Get
            Return Reifenbreite
        End Get
        Set(ByVal Value As String)
            Reifenbreite = Value
        End Set
    End Property

    Public Property Reifenq() As String
        Get
            Return Reifenquerschnitt
        End Get
        Set(ByVal Value As String)
            Reifenquerschnitt = Value
        End Set
    End Property

    Public Property Radumf() As String
        Get
            Return Radumfang
        End Get
        Set(ByVal Value As String)
            Radumfang = Value
        End Set
    End Property

    Public Property Prim() As String
        Get
            Return Primaer
        End Get
        Set(ByVal Value As String)
            Primaer = Value
        End Set
    End Property

    Public Property Sekund() As String
        Get
            Return Sekundaer
        End Get
        Set(ByVal Value As String)
            Sekundaer = Value
        End Set
    End Property

    Public Property Ritz() As String
        Get
            Return Ritzel
        End Get
        Set(ByVal Value As String)
            Ritzel = Value
        End Set
    End Property

    Public Property Raddurchm() As String
        Get
            Return Raddurchmesser
        End Get
        Set(ByVal Value As String)
            Raddurchmesser = Value
        End Set
    End Property

    Public Property Maxdz() As String
        Get
            Return Maxdrehzahl
        End Get
        Set(ByVal Value As String)
            Maxdrehzahl = Value
        End Set
    End Property

    Public Property Nenndz() As String
        Get
            Return Nenndrehzahl
        End Get
        Set(ByVal Value As String)
            Nenndrehzahl = Value
        End Set
    End Property


    ''' <summary>
    ''' Recomputed on every read from the current fields and Gang; nothing is cached, so a changed
    ''' input shows up at the next read.
    ''' </summary>
    Public ReadOnly Property Vmx() As Double
        Get
            Vmx = Vmax(Gang)
        End Get
    End Property

    Public ReadOnly Property Vnn() As Double
        Get
            Vnn = Vnenn(Gang, Drehzahl)
        End Get
    End Property

    Public ReadOnly Property Schaltdz() As Double
        Get
            Schaltdz = Schaltdrehzahl(gang_neu, gang_alt)
        End Get
    End Property

    Public Property Gng() As Double
        Get
            Return Gang
        End Get
        Set(ByVal Value As Double)
            Gang = Value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Circumference in mm from width in mm, aspect ratio in percent and rim diameter in inches. A
    ''' 180/55 tyre on a 17 inch rim gives pi * (180 * 0.55 * 2 + 17 * 25.4) = 1978.58. Returns 0 if
    ''' any of the three is not a number, and the result is not stored in Radumfang.
    ''' </summary>
    Public Function Reifenumfang() As Double

        If IsNumeric(Raddurchmesser) AndAlso IsNumeric(Reifenbreite) AndAlso IsNumeric(Reifenquerschnitt) Then
            Reifenumfang = CDbl(Format(Math.PI * ((CDbl(Reifenbreite) * (CDbl(Reifenquerschnitt) / 100) * 2) + CDbl(Raddurchmesser) * 25.4), "0.00"))
        End If

    End Function

    ''' <summary>
    ''' CShort parses both tooth counts as whole 16-bit numbers, rounding any fraction, and / then
    ''' divides them as Double. Example: Kettenrad 45 and Ritzel 15 give 3.000.
    ''' </summary>
    Public Function Sekundaeruebersetzung() As Double

        Sekundaeruebersetzung = CDbl(Format(CShort(Kettenrad) / CShort(Ritzel), "0.000"))
    End Function

    ''' <summary>
    ''' Recomputes the secondary ratio from Kettenrad and Ritzel instead of reading Sekundaer, then
    ''' multiplies by the gear and Primaer. Example: 3.000 * 1.5 * 1.8 = 8.1. The parameter hides
    ''' the Gang field.
    ''' </summary>
    Public Function Gesamtuebersetzung(ByVal Gang As Double) As Double

        Gesamtuebersetzung = CDbl(Format(Sekundaeruebersetzung() * Gang * CDbl(Primaer), "0.000"))
    End Function


    ''' <summary>
    ''' Radumfang in mm divided by Primaer * Sekundaer and by the gear gives mm per engine
    ''' revolution, and / 1000 * 60 / 1000 * rpm turns that into km/h. Example: 1978.58 / (1.8 *
    ''' 3.0) / 1.5 = 244.27 mm, and 244.27 / 1000 * 60 / 1000 * 10000 = 146.56.
    ''' </summary>
    Public Function Vmax(ByVal Gang As Double) As Double

        ' The same rounded expression is evaluated up to three times. A zero gear makes it
        ' infinite, a zero gear with a zero circumference makes it NaN, and both of those branches
        ' return 0.
        If Double.IsInfinity(CDbl(Format((CDbl(Radumfang) / (CDbl(Primaer) * CDbl(Sekundaer))) / Gang / 1000 * 60 / 1000 * CDbl(Maxdrehzahl), "0.00"))) Then
            Vmax = 0
        ElseIf Double.IsNaN(CDbl(Format((CDbl(Radumfang) / (CDbl(Primaer) * CDbl(Sekundaer))) / Gang / 1000 * 60 / 1000 * CDbl(Maxdrehzahl), "0.00"))) Then
            Vmax = 0
        Else
            Vmax = CDbl(Format((CDbl(Radumfang) / (CDbl(Primaer) * CDbl(Sekundaer))) / Gang / 1000 * 60 / 1000 * CDbl(Maxdrehzahl), "0.00"))

        End If

    End Function

    ''' <summary>
    ''' Same formula as Vmax with the caller's rpm in place of Maxdrehzahl, so Vnenn(g,
    ''' CDbl(Maxdrehzahl)) equals Vmax(g).
    ''' </summary>
    Public Function Vnenn(ByVal Gang As Double, ByVal Drehzahl As Double) As Double

        If Double.IsInfinity(CDbl(Format((CDbl(Radumfang) / (CDbl(Primaer) * CDbl(Sekundaer))) / Gang / 1000 * 60 / 1000 * Drehzahl, "0.00"))) Then
            Vnenn = 0
        ElseIf Double.IsNaN(CDbl(Format((CDbl(Radumfang) / (CDbl(Primaer) * CDbl(Sekundaer))) / Gang / 1000 * 60 / 1000 * Drehzahl, "0.00"))) Then
            Vnenn = 0
        Else
            Vnenn = CDbl(Format((CDbl(Radumfang) / (CDbl(Primaer) * CDbl(Sekundaer))) / Gang / 1000 * 60 / 1000 * Drehzahl, "0.00"))
        End If
    End Function


    ''' <summary>
    ''' Engine speed after a shift: the rated rpm scaled by the ratio of the two gears, not rounded.
    ''' Example: 1.2 * 9000 / 1.5 = 7200. A zero gang_alt makes the value infinite or NaN, and the
    ''' function then returns 0.
    ''' </summary>
    Public Function Schaltdrehzahl(ByVal gang_neu As Double, ByVal gang_alt As Double) As Double

        If Double.IsInfinity(gang_neu * CDbl(Nenndrehzahl) / gang_alt) Then
            Schaltdrehzahl = 0
        ElseIf Double.IsNaN(gang_neu * CDbl(Nenndrehzahl) / gang_alt) Then
            Schaltdrehzahl = 0
        Else
            Schaltdrehzahl = gang_neu * CDbl(Nenndrehzahl) / gang_alt
        End If
    End Function

End Class
