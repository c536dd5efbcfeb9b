''' <summary>
''' Models a steel material: it stores input strengths, safety and confidence factors, and computes
''' design values from them. Calcola_fyd must run before Calcola_eyd, since the yield strain is
''' derived from the stored fyd. Both must run before Calcola_Tensione, which reads fyd, eyd, E and
''' eu to return the stress for a strain, using an elastic-perfectly-plastic law that is symmetric
''' in sign. Nothing is recomputed when a property is assigned, so after changing any input both
''' Calcola calls must be repeated.
''' </summary>
Public Class Acciaio
    Dim Int_Sigla As String             'Acciaio: Identificativo dell'acciaio
    Dim Int_fyk As Double               'Acciaio: valore caratteristico della tensione di snervamento [Valore Inserito]
    ''' <summary>
    ''' When nonzero, this value replaces fyk as the base of fyd in Calcola_fyd.
    ''' </summary>
    Dim Int_fym As Double               'Acciaio: valore medio della tensione allo snervamento
    Dim Int_GammaS As Double            'Acciaio: fattore di sicurezza
    Dim Int_E As Double                 'Acciaio: valore del modulo di elasticità [ipotizzato in automatico: vedere app]
    Dim Int_fyd As Double
    Dim Int_eyd As Double
    Dim Int_eu As Double
    ''' <summary>
    ''' These two flags decide whether GammaS and FC divide fyd; a factor left at zero with its flag
    ''' on makes fyd infinite.
    ''' </summary>
    Dim Int_UtilizzoGammaS As Boolean
    Dim Int_UtilizzoFC As Boolean
    Dim Int_FC As Double
    Dim Int_LivelloConoscenza As String
    'Proprietà Pubbliche
    Public Property Sigla() As String
        Get
            Return Int_Sigla
        End Get
        Set(ByVal Valore As String)
            Int_Sigla = Valore
        End Set
    End Property
    Public Property fyk() As Double
        Get
            Return Int_fyk
        End Get
        Set(ByVal Valore As Double)
            Int_fyk = Valore
        End Set
    End Property
    Public Property fym() As Double
        Get
            Return Int_fym
        End Get
        Set(ByVal Valore As Double)
            Int_fym = Valore
        End Set
    End Property
    Public Property GammaS() As Double
        Get
            Return Int_GammaS
        End Get
        Set(ByVal Valore As Double)
            Int_GammaS = Valore
        End Set
    End Property
    Public Property E() As Double
        Get
            Return Int_E
        End Get
        Set(ByVal Valore As Double)
            Int_E = Valore
        End Set
    End Property
    Public Property fyd() As Double
        Get
            Return Int_fyd
        End Get
        Set(ByVal Valore As Double)
            Int_fyd = Valore
        End Set
    End Property
    Public Property eyd() As Double
        Get
            Return Int_eyd
        End Get
        Set(ByVal Valore As Double)
            Int_eyd = Valore
        End Set
    End Property
    Public Property eu() As Double
        Get
            Return Int_eu
        End Get
        Set(ByVal Valore As Double)
            Int_eu = Valore
        End Set
    End Property
    Public Property UtilizzoGammaS() As Boolean
        Get
            Return Int_UtilizzoGammaS
        End Get
        Set(ByVal Valore As Boolean)
            Int_UtilizzoGammaS = Valore
        End Set
    End Property
    Public Property UtilizzoFC() As Boolean
        Get
            Return Int_UtilizzoFC
        End Get
        Set(ByVal Valore As Boolean)
            Int_UtilizzoFC = Valore
        End Set
    End Property
    Public Property FC() As Double
        Get
            Return Int_FC
        End Get
        Set(ByVal Valore As Double)
            Int_FC = Valore
        End Set
    End Property
    Public Property LivelloConoscenza() As String
        Get
            Return Int_LivelloConoscenza
        End Get
        Set(ByVal Valore As String)
            Int_LivelloConoscenza = Valore
        End Set
    End Property
    'Procedure Pubbliche
    Public Sub Calcola_fyd()
        ' Worked case: fyk 450, fym 0, GammaS 1.15 on and FC off give 450 / 1.15 = 391.30...,
        ' which is rounded to 391.3.
        If fym = 0 Then
            fyd = fyk
            If UtilizzoGammaS = True Then
                fyd = fyd / GammaS
            End If
            If UtilizzoFC = True Then
                fyd = fyd / FC
            End If
            ' Rounding happens only after all divisions, so the intermediate values keep full
            ' precision.
            fyd = Math.Round(fyd, 2)
        Else
            fyd = fym
            If UtilizzoGammaS = True Then
                fyd = fyd / GammaS
            End If
            If UtilizzoFC = True Then
                fyd = fyd / FC
            End If
            fyd = Math.Round(fyd, 2)
        End If
    End Sub
    Public Sub Calcola_eyd()
        ' With fyd 391.3 and E 210000, the ratio 0.0018633 rounds to 0.00186.
        eyd = Math.Round(fyd / E, 5)
    End Sub
    ''' <summary>
    ''' Strains beyond ±eu give zero stress, strains between ±eyd and ±eu give ±fyd, and smaller
    ''' strains give E times the strain; for example, 0.001 with E 210000 gives 210.
    ''' </summary>
    Public Function Calcola_Tensione(ByVal Epsilon As Double) As Double
        If Epsilon = 0 Then
            Calcola_Tensione = 0
            Exit Function
        End If
        If Epsilon > 0 Then
            If Epsilon > eu Then Return 0
            If Epsilon >= eyd And Epsilon <= eu Then Return fyd
            If Epsilon < eyd Then Return E * Epsilon
        End If
        If Epsilon < 0 Then
            If Epsilon < -eu Then Return 0
            If Epsilon >= -eu And Epsilon <= -eyd Then Return -fyd
            If Epsilon > -eyd Then Return E * Epsilon
        End If
        ' This line is reached only when Epsilon is NaN, since every other value falls into one of
        ' the branches above.
        Return 0
    End Function
End Class
