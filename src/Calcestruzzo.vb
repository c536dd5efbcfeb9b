''' <summary>
''' Concrete model. It derives the design compressive strength fcd and the tensile strength ftd. It
''' gives stress from strain, with positive strain meaning compression.
''' </summary>
Public Class Calcestruzzo
    Dim Int_fck As Double       'Calcestruzzo - Valore caratteristico della resistenza a compressione
    Dim Int_E As Double         'Calcestruzzo - Valore del modulo di elasticità della miscela
    Dim Int_ftk As Double       'Calcestruzzo - Valore caratteristico della resistenza a trazione
    Dim Int_fcm As Double       'Calcestruzzo - Valore medio della resistenza a compressione
    Dim Int_fcd As Double       'Calcestruzzo - Valore di calcolo della resistenza a compressione
    Dim Int_ftd As Double       'Calcestruzzo - Valore di calcolo della resistenza a trazione
    Dim Int_ec2 As Double       'Calcestruzzo - Deformazione specifica relativa al raggiungimento della massima resistenza a compressione del calcestruzzo
    Dim Int_ecU As Double       'Calcestruzzo - Deformazione specifica ultima del calcestruzzo
    Dim Int_etU As Double       'Calcestruzzo - Deformazione specifica ultima a trazione
    Dim Int_GammaC As Double    'Calcestruzzo - Fattore di sicurezza della miscela
    Dim Int_GammaT As Double    'Calcestruzzo - Fattore di sicurezza a trazione
    Dim Int_FC As Double        'Calcestruzzo - Fattore di Confidenza
    Dim Int_Alfa As Double      'Calcestruzzo - Fattore alfa da applicare alla fcd
    Dim Int_Utilizzo_Alfa As Boolean 'Calcestruzzo - Applicazione automatica del fattore alfa alla fcd 
    Dim Int_Utilizzo_GammaC As Boolean 'Calcestruzzo - Applicazione automatica del fattore Gamma_C per il calcolo della fcd 
    Dim Int_Utilizzo_GammaT As Boolean 'Calcestruzzo - Applicazione automatica del fattore Gamma_T per il calcolo della ftd 
    Dim Int_Utilizzo_FC As Boolean 'Calcestruzzo - Applicazione automatica del fattore di Confidenza (FC) per il calcolo della fcd
    Dim Int_EscludiTrazione As Boolean  'Miscela - Esclusione del diagramma tensione deformazione in fase di trazione
    Dim Int_LivelloConoscenza As String 'Calcestruzzo - Livello di Conoscenza scelto dall'utente
    Dim Int_Nome As String 'Miscela - Denominazione della miscela di calcestruzzo   
    'Proprietà Pubbliche
    Public Property fck() As Double
        Get
            Return Int_fck
        End Get
        Set(ByVal Valore As Double)
            Int_fck = Valore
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
    Public Property ftk() As Double
        Get
            Return Int_ftk
        End Get
        Set(ByVal Valore As Double)
            Int_ftk = Valore
        End Set
    End Property
    Public Property fcm() As Double
        Get
            Return Int_fcm
        End Get
        Set(ByVal Valore As Double)
            Int_fcm = Valore
        End Set
    End Property
    Public Property fcd() As Double
        Get
            Return Int_fcd
        End Get
        Set(ByVal Valore As Double)
            Int_fcd = Valore
        End Set
    End Property
    Public Property ftd() As Double
        Get
            Return Int_ftd
        End Get
        Set(ByVal Valore As Double)
            Int_ftd = Valore
        End Set
    End Property
    Public Property ec2() As Double
        Get
            Return Int_ec2
        End Get
        Set(ByVal Valore As Double)
            Int_ec2 = Valore
        End Set
    End Property
    Public Property ecU() As Double
        Get
            Return Int_ecU
        End Get
        Set(ByVal Valore As Double)
            Int_ecU = Valore
        End Set
    End Property
    Public Property GammaC() As Double
        Get
            Return Int_GammaC
        End Get
        Set(ByVal Valore As Double)
            Int_GammaC = Valore
        End Set
    End Property
    Public Property GammaT() As Double
        Get
            Return Int_GammaT
        End Get
        Set(ByVal Valore As Double)
            Int_GammaT = Valore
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
    Public Property etU() As Double
        Get
            Return Int_etU
        End Get
        Set(ByVal Valore As Double)
            Int_etU = Valore
        End Set
    End Property
    Public Property Alfa() As Double
        Get
            Return Int_Alfa
        End Get
        Set(ByVal Valore As Double)
            Int_Alfa = Valore
        End Set
    End Property
    Public Property Utilizzo_Alfa() As Boolean
        Get
            Return Int_Utilizzo_Alfa
        End Get
        Set(ByVal Valore As Boolean)
            Int_Utilizzo_Alfa = Valore
        End Set
    End Property
    Public Property Utilizzo_GammaC() As Boolean
        Get
            Return Int_Utilizzo_GammaC
        End Get
        Set(ByVal Valore As Boolean)
            Int_Utilizzo_GammaC = Valore
        End Set
    End Property
    Public Property Utilizzo_GammaT() As Boolean
        Get
            Return Int_Utilizzo_GammaT
        End Get
        Set(ByVal Valore As Boolean)
            Int_Utilizzo_GammaT = Valore
        End Set
    End Property
    Public Property Utilizzo_FC() As Boolean
        Get
            Return Int_Utilizzo_FC
        End Get
        Set(ByVal Valore As Boolean)
            Int_Utilizzo_FC = Valore
        End Set
    End Property
    Public Property EscludiTrazione() As Boolean
        Get
            Return Int_EscludiTrazione
        End Get
        Set(ByVal Valore As Boolean)
            Int_EscludiTrazione = Valore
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

    Public Property Nome() As String
        Get
            Return Int_Nome
        End Get
        Set(ByVal Valore As String)
            Int_Nome = Valore
        End Set
    End Property
    'Procedure Pubbliche
    Public Sub Calcola_fcd()
        ' A zero fcm means no mean value is available, so fck becomes the base. Alfa multiplies,
        ' while GammaC and FC divide. Each factor counts only when its Utilizzo flag is set,
        ' whatever its value.
        If fcm = 0 Then
            fcd = fck
            'Applicazione fattore Alfa
            If Utilizzo_Alfa = True Then
                fcd = fcd * Alfa
            End If
            'Applicazione fattore di sicurezza Gamma_C
            If Utilizzo_GammaC = True Then
                fcd = fcd / GammaC
            End If
            'Applicazione fattore di Confidenza (Livello di conoscenza)
            If Utilizzo_FC = True Then
                fcd = fcd / FC
            End If
            ' Rounded once at the end. For example, fck 25, Alfa 0.85 and GammaC 1.5 give 14.17.
            fcd = Math.Round(fcd, 2)
        Else
            fcd = fcm
            'Applicazione fattore Alfa
            If Utilizzo_Alfa = True Then
                fcd = fcd * Alfa
            End If
            'Applicazione fattore di sicurezza Gamma_C
            If Utilizzo_GammaC = True Then
                fcd = fcd / GammaC
            End If
            'Applicazione fattore di Confidenza (Livello di conoscenza)
            If Utilizzo_FC = True Then
                fcd = fcd / FC
            End If
            fcd = Math.Round(fcd, 2)

        End If

    End Sub
    Public Sub Calcola_ftd()
        ' Only GammaT enters ftd. Alfa and FC never apply to tension here.
        ftd = ftk
        If Utilizzo_GammaT = True Then
            ftd = ftd / GammaT
        End If
        ftd = Math.Round(ftd, 2)
    End Sub
    ''' <summary>
    ''' Needs fcd, ec2 and ecU set. It also needs ftd and etU when tension is included.
    ''' </summary>
    Public Function Calcola_Tensione(ByVal Epsilon As Double) As Double
        If Epsilon = 0 Then
            Calcola_Tensione = 0
            Exit Function
        End If
        If Epsilon > 0 Then
            ' Beyond ecU the stress is zero.
            If Epsilon > ecU Then Return 0
            ' Between ec2 and ecU the stress stays at the plateau value fcd.
            If Epsilon >= ec2 And Epsilon <= ecU Then Return fcd
            If Epsilon < ec2 Then
                ' Reached only when 0 < Epsilon < ec2, so ec2 is positive and the division is
                ' defined. Eta * (2 - Eta) rises from 0 to 1 at Eta = 1, so the parabola meets the
                ' plateau without a jump. For example, ec2 0.002, strain 0.001 and fcd 14.17 give
                ' 0.75 * 14.17 = 10.63.
                Dim Eta As Double = Epsilon / ec2
                Return Eta * (2 - Eta) * fcd
            End If
        End If
        If Epsilon < 0 Then
            ' Exit Function leaves the default return value 0, so with EscludiTrazione set,
            ' negative strains carry no stress.
            If EscludiTrazione = True Then Exit Function
            ' etU is compared directly with the negative strain, so it must be stored as a
            ' negative number for this branch to return -ftd. Any strain from etU up to zero gives
            ' the constant -ftd, and strains below etU give 0.
            If Epsilon >= etU Then Return -ftd
            Return 0
        End If
        Return 0
    End Function
End Class
