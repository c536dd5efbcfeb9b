' Models a reinforced-concrete cross-section as a grid of small rectangular elements, together
' with an outer contour, an inner _DEG contour, existing and added steel bars and four material
' objects. Calcola_GeometriaSezione builds the grid over the unrotated bounding box. RuotaSezione
' rotates every contour and bar by an angle, lays a new grid over the rotated box and splits each
' element between restoration product and original concrete. Both routines end in
' DefinisciDeformazioniLimite, which reads the rotated bar and product extents, so the rotated
' pass has to have filled them. Calcola_Sollecitazione then applies a plane strain field to the
' rotated grid and bars and sums axial force and two moments per material. Coordinates, masks,
' strains and stresses live in fixed-size arrays that the constructor allocates once and that are
' reached through indexed properties.
Imports System.Math

Public Class Sezione
    'Dati identificativi della Sezione
    Private Int_NumeroVertici As Integer                'Numero  di vertici del poligono 
    ''' <summary>
    ''' Vertex count of the second contour held in the _DEG arrays. InPoly_DEG walks indices 0 to
    ''' this count minus one, and RuotaSezione rotates indices 0 to this count inclusive, so the
    ''' count must fit the vertex maximum given to the constructor.
    ''' </summary>
    Private Int_NumeroVertici_DEG As Integer                'Numero  di vertici del poligono 
    ''' <summary>
    ''' Carried from one section to another by InizializzaCome together with the shape parameters B1
    ''' to H3 and the two diameters.
    ''' </summary>
    Private Int_NumeroVerticiCirconferenza As Integer   'Numero di vertici utilizzati per definire la circonferenza
    ''' <summary>
    ''' Free-form section type string, copied as is by InizializzaCome.
    ''' </summary>
    Private Int_Tipo As String

    ''' <summary>
    ''' RuotaSezione rotates X0/Y0 over indices 0 to NumeroVertici into X0R/Y0R. InPoly_ORIG is the
    ''' only routine here that tests points against that rotated copy; the grid passes use X/Y and
    ''' XR/YR instead.
    ''' </summary>
    Private Int_X0(), Int_Y0(), Int_X0R(), Int_Y0R() As Double  'Coordinate X,Y (compresa la ripetizione del primo vertice all'ultimo posto)
    ' dei vertici che definiscono il poligono prima 
    ' e dopo la rotazione (X0R,Y0R)
    Private Int_X(), Int_Y(), Int_XR(), Int_YR() As Double      'Coordinate X,Y dell'ultimo vertice ripetuto 
    ' dei vertici che definiscono il poligono prima 
    ' e dopo la rotazione (XR,YR)
    Private Int_X_DEG(), Int_Y_DEG(), Int_XR_DEG(), Int_YR_DEG() As Double      'Coordinate X,Y dell'ultimo vertice ripetuto 
    ' dei vertici che definiscono il poligono prima 
    ' e dopo la rotazione (XR,YR)

    Private Int_B1, Int_B2, Int_B3, Int_H1, Int_H2, Int_H3, Int_Diametro1, Int_Diametro2 As Double 'Differenti dati geometrici degli elementi 
    'Profondità del degrado sulla sezione
    Private Int_Degrado1, Int_Degrado2, Int_Degrado3, Int_Degrado4, Int_Degrado5, Int_Degrado6, Int_Degrado7, Int_Degrado8 As Double
    'Profondità del ripristino nella sezione
    Private Int_Ripristino1, Int_Ripristino2, Int_Ripristino3, Int_Ripristino4, Int_Ripristino5, Int_Ripristino6, Int_Ripristino7, Int_Ripristino8 As Double
    'Coordinate minime e massime e Area sezione originale, Area sezione rotata
    Private Int_Xmin, Int_XminR, Int_Xmax, Int_XmaxR As Double
    Private Int_Ymin, Int_YminR, Int_Ymax, Int_YmaxR As Double
    ''' <summary>
    ''' BaseR and AltezzaR are the sides of the rotated bounding box set in RuotaSezione. AltezzaR
    ''' is also the upper end of the default Y range for the tension limit in
    ''' DefinisciDeformazioniLimite.
    ''' </summary>
    Private Int_Base, Int_BaseR As Double
    Private Int_Altezza, Int_AltezzaR As Double
    ''' <summary>
    ''' Both areas are grid approximations: the number of element centres inside the contour times
    ''' the element area. For example, 80 inside cells of 7.5 each give 600.
    ''' </summary>
    Private Int_Area, Int_AreaR As Double
    ''' <summary>
    ''' Centroid used as the origin of the strain plane. Every grid centre and bar is shifted by it
    ''' into the XiG/YiG or XiGR/YiGR arrays before any strain is computed.
    ''' </summary>
    Private Int_XG, Int_YG, Int_XGR, Int_YGR As Double             'Baricentro della sezione
    ''' <summary>
    ''' Grid division counts. RuotaSezione copies Nx/Ny into NxR/NyR, so both grids share the same
    ''' counts, and all four must stay within the fibre maxima given to the constructor.
    ''' </summary>
    Private Int_Nx, Int_Ny, Int_NxR, Int_NyR As Integer            'Numero di sezioni per rettangolo interno al poligono 
    ''' <summary>
    ''' Element centres indexed (column, row) from 1. Row 0 and column 0 are allocated but the loops
    ''' never fill them. XiG/YiG hold the same centres measured from the centroid XG, YG.
    ''' </summary>
    Private Int_Xi(,), Int_Yi(,), Int_XiG(,), Int_YiG(,) As Double 'Coordinate dei vertici dei rettangoli 
    ''' <summary>
    ''' Masks holding 0 or 1 per element. PienoVuoto means inside the outer contour; _RINF means
    ''' inside it but outside the _DEG contour; _CLS is their difference, that is, inside both
    ''' contours.
    ''' </summary>
    Private Int_PienoVuoto(,), Int_PienoVuoto_RINF(,), Int_PienoVuoto_CLS(,) As Double  'Coefficiente per determinare se il rettangolo è in o fuori sezione
    Private Int_XiR(,), Int_YiR(,), Int_XiGR(,), Int_YiGR(,) As Double
    ''' <summary>
    ''' Rotated counterparts of the masks, filled by RuotaSezione. Calcola_Sollecitazione uses them
    ''' to assign each element's stress to the concrete or to the product.
    ''' </summary>
    Private Int_PienoVuotoR(,), Int_PienoVuoto_RINF_R(,), Int_PienoVuoto_CLS_R(,) As Double  'Coefficiente per determinare se il rettangolo è in o fuori sezione
    ''' <summary>
    ''' Per-element strain and the stress of each material. Calcola_DeformazioneSezione and
    ''' Calcola_Sollecitazione both write Deformazione, so whichever ran last determines its
    ''' contents.
    ''' </summary>
    Private Int_Deformazione(,), Int_TensioneCalcestruzzo(,), Int_TensioneProdottoRipristino(,) As Double

    'Coordinate dei vertici degli elementi rettangolari che compongono la sezione XiR(IndexX;indexY) e YiR(indexX,Indexy)
    'dove indexX rappresenta l'indice cui al punto precedente, mentre index Y rappresenta l'indice del rettangolo iniziale del poligono
    Private Int_Xel, Int_Yel, Int_Ael, Int_XelR, Int_YelR, Int_AelR As Double
    ''' <summary>
    ''' Rotation angle in radians, rounded to four decimals by RuotaSezione. The same value is used
    ''' for every rotated contour and bar coordinate.
    ''' </summary>
    Private INT_TetaRadianti As Double
    'Ripristinata
    Private Int_Ripristinata As Boolean

    'Armature Esistenti
    Private Int_NumeroArmatureEsistenti As Integer
    ''' <summary>
    ''' Parallel 1-based arrays for the existing bars: raw, rotated and centroid-relative
    ''' coordinates, nominal and reduced diameter, area, strain and stress. The loops read only the
    ''' first NumeroArmatureEsistenti entries.
    ''' </summary>
    Private Int_X_ArmatureEsistenti(), Int_Y_ArmatureEsistenti(), Int_XR_ArmatureEsistenti(), Int_YR_ArmatureEsistenti(), Int_XG_ArmatureEsistenti(), Int_YG_ArmatureEsistenti(), Int_XGR_ArmatureEsistenti(), Int_YGR_ArmatureEsistenti(), Int_Diametro_ArmatureEsistenti(), Int_DiametroDegradato_ArmatureEsistenti(), Int_Area_ArmatureEsistenti(), Int_Deformazione_ArmatureEsistenti(), Int_Tensione_ArmatureEsistenti() As Double

    'Armature Integrative
    Private Int_NumeroArmatureIntegrative As Integer
    ''' <summary>
    ''' Same parallel layout for the added bars, without a reduced diameter. The loops are bounded
    ''' by NumeroArmatureIntegrative.
    ''' </summary>
    Private Int_X_ArmatureIntegrative(), Int_Y_ArmatureIntegrative(), Int_XR_ArmatureIntegrative(), Int_YR_ArmatureIntegrative(), Int_XG_ArmatureIntegrative(), Int_YG_ArmatureIntegrative(), Int_XGR_ArmatureIntegrative(), Int_YGR_ArmatureIntegrative(), Int_Diametro_ArmatureIntegrative(), Int_Area_ArmatureIntegrative(), Int_Deformazione_ArmatureIntegrative(), Int_Tensione_ArmatureIntegrative() As Double

    'Ymin e ymax della armature 
    Private Int_Ymin_Armature, Int_YminR_Armature, Int_Ymax_Armature, Int_YmaxR_Armature As Double

    'Calcestruzzo, prodotto di ripristino, armature esistenti, armature integrative, elementi che compongono la sezione
    Private Int_Calcestruzzo As New Calcestruzzo
    ''' <summary>
    ''' Existing and added steel are separate Acciaio objects, so each can carry its own eu and its
    ''' own stress law into Calcola_Sollecitazione.
    ''' </summary>
    Private Int_AcciaioEsistente As New Acciaio                         'Armature Esistenti
    Private Int_AcciaioIntegrativo As New Acciaio                       'Armature Integrative
    ''' <summary>
    ''' The restoration product is modelled with the concrete class. Its etU and ecU compete with
    ''' the steels and the concrete in DefinisciDeformazioniLimite.
    ''' </summary>
    Private Int_ProdottoRipristino As New Calcestruzzo                  'Prodotto di ripristino


    'Nuova implementazione FIBER 29-12-2015
    'Deformazione massima limite a compressione
    Private Int_etU_Limite As Double    'Deformazione limite nella Cls, nel prodotto si ripristino ed anche nei ferri esistenti e integrativi
    ''' <summary>
    ''' Compression strain pair chosen in DefinisciDeformazioniLimite. Each branch there takes ec2
    ''' and ecU from the same material object, so the pair is never mixed between materials.
    ''' </summary>
    Private Int_ec2_limite_Compressione, Int_ecu_limite_Compressione As Double

    ''' <summary>
    ''' Y range over which the governing tension limit applies. DefinisciDeformazioniLimite sets it
    ''' from the rotated bar extent, from the rotated product extent, or to 0 to AltezzaR.
    ''' </summary>
    Private Int_Ymin_limite, Int_Ymin_limite_R, Int_Ymax_limite, Int_Ymax_limite_R As Double  'Valore della Y minima compressa ed estesa
    'e minima ed estesa della sezione quando è soggetta a deformazione pari alle deformazioni complessive limite



    'Variabili contenenti Ymin e Ymax del Calcestruzzo e Prodotto di ripristino della sezione
    Private Int_YClsmin, Int_YClsmin_R, Int_YClsmax, Int_YClsmax_R, Int_YPmin, Int_YPmin_R, Int_YPmax, Int_YPmax_R As Double

    Private Int_e, Int_f, Int_d1, Int_hp As Double
    Private Int_Z1, Int_Z2 As Double

    ''' <summary>
    ''' Allocates every array once, with upper bound equal to the given maximum, so each array has
    ''' maximum+1 slots. Vertices use indices from 0; bars and grid elements use indices from 1.
    ''' Nothing is resized later, so vertex counts, bar counts, Nx and Ny must stay within these
    ''' bounds, or the indexed properties throw IndexOutOfRangeException.
    ''' </summary>
    Public Sub New(ByVal NumeroMassimoVertici As Integer, ByVal NumeroMassimoArmatureEsistenti As Integer, ByVal NumeroMassimoArmatureIntegrative As Integer, ByVal NumeroMassimoFibreX As Integer, ByVal NumeroMassimoFibreY As Integer)
        'Inizializzo le strutture dinamiche per il calcolo della sezione
        ReDim Int_X0(NumeroMassimoVertici), Int_Y0(NumeroMassimoVertici), Int_X0R(NumeroMassimoVertici), Int_Y0R(NumeroMassimoVertici)
        ' X/Y is the main contour: the extent routines read it, and its rotated copy XR/YR is what
        ' InPoly tests.
        ReDim Int_X(NumeroMassimoVertici), Int_Y(NumeroMassimoVertici), Int_XR(NumeroMassimoVertici), Int_YR(NumeroMassimoVertici)
        ' The _DEG contour shares the vertex maximum, so NumeroVertici_DEG must fit the same
        ' bound.
        ReDim Int_X_DEG(NumeroMassimoVertici), Int_Y_DEG(NumeroMassimoVertici), Int_XR_DEG(NumeroMassimoVertici), Int_YR_DEG(NumeroMassimoVertici)
        ReDim Int_X_ArmatureEsistenti(NumeroMassimoArmatureEsistenti), Int_Y_ArmatureEsistenti(NumeroMassimoArmatureEsistenti), Int_XR_ArmatureEsistenti(NumeroMassimoArmatureEsistenti), Int_YR_ArmatureEsistenti(NumeroMassimoArmatureEsistenti), Int_XG_ArmatureEsistenti(NumeroMassimoArmatureEsistenti), Int_YG_ArmatureEsistenti(NumeroMassimoArmatureEsistenti), Int_XGR_ArmatureEsistenti(NumeroMassimoArmatureEsistenti), Int_YGR_ArmatureEsistenti(NumeroMassimoArmatureEsistenti), Int_Diametro_ArmatureEsistenti(NumeroMassimoArmatureEsistenti), Int_DiametroDegradato_ArmatureEsistenti(NumeroMassimoArmatureEsistenti), Int_Area_ArmatureEsistenti(NumeroMassimoArmatureEsistenti), Int_Deformazione_ArmatureEsistenti(NumeroMassimoArmatureEsistenti), Int_Tensione_ArmatureEsistenti(NumeroMassimoArmatureEsistenti)
        ReDim Int_X_ArmatureIntegrative(NumeroMassimoArmatureIntegrative), Int_Y_ArmatureIntegrative(NumeroMassimoArmatureIntegrative), Int_XR_ArmatureIntegrative(NumeroMassimoArmatureIntegrative), Int_YR_ArmatureIntegrative(NumeroMassimoArmatureIntegrative), Int_XG_ArmatureIntegrative(NumeroMassimoArmatureIntegrative), Int_YG_ArmatureIntegrative(NumeroMassimoArmatureIntegrative), Int_XGR_ArmatureIntegrative(NumeroMassimoArmatureIntegrative), Int_YGR_ArmatureIntegrative(NumeroMassimoArmatureIntegrative), Int_Diametro_ArmatureIntegrative(NumeroMassimoArmatureIntegrative), Int_Area_ArmatureIntegrative(NumeroMassimoArmatureIntegrative), Int_Deformazione_ArmatureIntegrative(NumeroMassimoArmatureIntegrative), Int_Tensione_ArmatureIntegrative(NumeroMassimoArmatureIntegrative)
        ' Grid arrays are two-dimensional as (fibres in X, fibres in Y), matching the (i, j) =
        ' (column, row) loops.
        ReDim Int_Xi(NumeroMassimoFibreX, NumeroMassimoFibreY), Int_Yi(NumeroMassimoFibreX, NumeroMassimoFibreY), Int_XiG(NumeroMassimoFibreX, NumeroMassimoFibreY), Int_YiG(NumeroMassimoFibreX, NumeroMassimoFibreY), Int_PienoVuoto(NumeroMassimoFibreX, NumeroMassimoFibreY), Int_PienoVuoto_RINF(NumeroMassimoFibreX, NumeroMassimoFibreY), Int_PienoVuoto_CLS(NumeroMassimoFibreX, NumeroMassimoFibreY)
        '
        ReDim Int_XiR(NumeroMassimoFibreX, NumeroMassimoFibreY), Int_YiR(NumeroMassimoFibreX, NumeroMassimoFibreY), Int_XiGR(NumeroMassimoFibreX, NumeroMassimoFibreY), Int_YiGR(NumeroMassimoFibreX, NumeroMassimoFibreY), Int_PienoVuotoR(NumeroMassimoFibreX, NumeroMassimoFibreY), Int_PienoVuoto_RINF_R(NumeroMassimoFibreX, NumeroMassimoFibreY), Int_PienoVuoto_CLS_R(NumeroMassimoFibreX, NumeroMassimoFibreY)
        ' The strain and stress grids are shared by the unrotated and the rotated passes rather
        ' than duplicated.
        ReDim Int_Deformazione(NumeroMassimoFibreX, NumeroMassimoFibreY), Int_TensioneCalcestruzzo(NumeroMassimoFibreX, NumeroMassimoFibreY), Int_TensioneProdottoRipristino(NumeroMassimoFibreX, NumeroMassimoFibreY)
    End Sub

    ''' <summary>
    ''' Loop bound for the main contour. The extent and rotation loops read indices 0 to this value
    ''' inclusive. InPoly walks 0 to this value minus one and closes the last edge back to index 0.
    ''' </summary>
    Public Property NumeroVertici As Integer        'Restituisce il numero di vertici del poligono
        Get
            NumeroVertici = Int_NumeroVertici
        End Get
        Set(value As Integer)
            Int_NumeroVertici = value
        End Set
    End Property

    Public Property NumeroVerticiCirconferenza As Integer
        Get
            NumeroVerticiCirconferenza = Int_NumeroVerticiCirconferenza
        End Get
        Set(value As Integer)
            Int_NumeroVerticiCirconferenza = value
        End Set
    End Property

    ''' <summary>
    ''' Same role for the _DEG contour, read by InPoly_DEG and by the rotation loop in RuotaSezione.
    ''' </summary>
    Public Property NumeroVertici_DEG As Integer        'Restituisce il numero di vertici del poligono
        Get
            NumeroVertici_DEG = Int_NumeroVertici_DEG
        End Get
        Set(value As Integer)
            Int_NumeroVertici_DEG = value
        End Set
    End Property

    Public Property Tipo As String
        Get
            Tipo = Int_Tipo
        End Get
        Set(value As String)
            Int_Tipo = value
        End Set
    End Property

    ''' <summary>
    ''' Declared Default, so indexing an instance directly, as in sez(i), reads or writes X0(i).
    ''' Only the array's own bounds are checked.
    ''' </summary>
    Default Public Property X0(ByVal index As Integer) As Double
        Get
            X0 = Int_X0(index)
        End Get
        Set(value As Double)
            Int_X0(index) = value
        End Set
    End Property

    Public Property Y0(ByVal index As Integer) As Double
        Get
            Y0 = Int_Y0(index)
        End Get
        Set(value As Double)
            Int_Y0(index) = value
        End Set
    End Property

    Public Property X0R(ByVal index As Integer) As Double
        Get
            X0R = Int_X0R(index)
        End Get
        Set(value As Double)
            Int_X0R(index) = value
        End Set
    End Property

    Public Property Y0R(ByVal index As Integer) As Double
        Get
            Y0R = Int_Y0R(index)
        End Get
        Set(value As Double)
            Int_Y0R(index) = value
        End Set
    End Property

    ''' <summary>
    ''' X/Y is the main unrotated contour. Calcola_Xmin and the other extent routines scan its
    ''' indices 0 to NumeroVertici.
    ''' </summary>
    Public Property X(ByVal index As Integer) As Double
        Get
            X = Int_X(index)
        End Get
        Set(value As Double)
            Int_X(index) = value
        End Set
    End Property

    Public Property Y(ByVal index As Integer) As Double
        Get
            Y = Int_Y(index)
        End Get
        Set(value As Double)
            Int_Y(index) = value
        End Set
    End Property

    ''' <summary>
    ''' XR/YR are filled here by RuotaSezione and are the coordinates that InPoly tests points
    ''' against.
    ''' </summary>
    Public Property XR(ByVal index As Integer) As Double
        Get
            XR = Int_XR(index)
        End Get
        Set(value As Double)
            Int_XR(index) = value
        End Set
    End Property

    Public Property YR(ByVal index As Integer) As Double
        Get
            YR = Int_YR(index)
        End Get
        Set(value As Double)
            Int_YR(index) = value
        End Set
    End Property

    Public Property X_DEG(ByVal index As Integer) As Double
        Get
            X_DEG = Int_X_DEG(index)
        End Get
        Set(value As Double)
            Int_X_DEG(index) = value
        End Set
    End Property

    Public Property Y_DEG(ByVal index As Integer) As Double
        Get
            Y_DEG = Int_Y_DEG(index)
        End Get
        Set(value As Double)
            Int_Y_DEG(index) = value
        End Set
    End Property

    Public Property XR_DEG(ByVal index As Integer) As Double
        Get
            XR_DEG = Int_XR_DEG(index)
        End Get
        Set(value As Double)
            Int_XR_DEG(index) = value
        End Set
    End Property

    Public Property YR_DEG(ByVal index As Integer) As Double
        Get
            YR_DEG = Int_YR_DEG(index)
        End Get
        Set(value As Double)
            Int_YR_DEG(index) = value
        End Set
    End Property

    Public Property B1 As Double
        Get
            B1 = Int_B1
        End Get
        Set(value As Double)
            Int_B1 = value
        End Set
    End Property

    Public Property B2 As Double
        Get
            B2 = Int_B2
        End Get
        Set(value As Double)
            Int_B2 = value
        End Set
    End Property

    Public Property B3 As Double
        Get
            B3 = Int_B3
        End Get
        Set(value As Double)
            Int_B3 = value
        End Set
    End Property

    Public Property H1 As Double
        Get
            H1 = Int_H1
        End Get
        Set(value As Double)
            Int_H1 = value
        End Set
    End Property

    Public Property H2 As Double
        Get
            H2 = Int_H2
        End Get
        Set(value As Double)
            Int_H2 = value
        End Set
    End Property

    Public Property H3 As Double
        Get
            H3 = Int_H3
        End Get
        Set(value As Double)
            Int_H3 = value
        End Set
    End Property

    Public Property Diametro1 As Double
        Get
            Diametro1 = Int_Diametro1
        End Get
        Set(value As Double)
            Int_Diametro1 = value
        End Set
    End Property

    Public Property Diametro2 As Double
        Get
            Diametro2 = Int_Diametro2
        End Get
        Set(value As Double)
            Int_Diametro2 = value
        End Set
    End Property

    Public Property Degrado1 As Double
        Get
            Degrado1 = Int_Degrado1
        End Get
        Set(value As Double)
            Int_Degrado1 = value
        End Set
    End Property

    Public Property Degrado2 As Double
        Get
            Degrado2 = Int_Degrado2
        End Get
        Set(value As Double)
            Int_Degrado2 = value
        End Set
    End Property

    Public Property Degrado3 As Double
        Get
            Degrado3 = Int_Degrado3
        End Get
        Set(value As Double)
            Int_Degrado3 = value
        End Set
    End Property

    Public Property Degrado4 As Double
        Get
            Degrado4 = Int_Degrado4
        End Get
        Set(value As Double)
            Int_Degrado4 = value
        End Set
    End Property

    Public Property Degrado5 As Double
        Get
            Degrado5 = Int_Degrado5
        End Get
        Set(value As Double)
            Int_Degrado5 = value
        End Set
    End Property

    Public Property Degrado6 As Double
        Get
            Degrado6 = Int_Degrado6
        End Get
        Set(value As Double)
            Int_Degrado6 = value
        End Set
    End Property

    Public Property Degrado7 As Double
        Get
            Degrado7 = Int_Degrado7
        End Get
        Set(value As Double)
            Int_Degrado7 = value
        End Set
    End Property

    Public Property Degrado8 As Double
        Get
            Degrado8 = Int_Degrado8
        End Get
        Set(value As Double)
            Int_Degrado8 = value
        End Set
    End Property

    Public Property Ripristino1 As Double
        Get
            Ripristino1 = Int_Ripristino1
        End Get
        Set(value As Double)
            Int_Ripristino1 = value
        End Set
    End Property

    Public Property Ripristino2 As Double
        Get
            Ripristino2 = Int_Ripristino2
        End Get
        Set(value As Double)
            Int_Ripristino2 = value
        End Set
    End Property

    Public Property Ripristino3 As Double
        Get
            Ripristino3 = Int_Ripristino3
        End Get
        Set(value As Double)
            Int_Ripristino3 = value
        End Set
    End Property

    Public Property Ripristino4 As Double
        Get
            Ripristino4 = Int_Ripristino4
        End Get
        Set(value As Double)
            Int_Ripristino4 = value
        End Set
    End Property

    Public Property Ripristino5 As Double
        Get
            Ripristino5 = Int_Ripristino5
        End Get
        Set(value As Double)
            Int_Ripristino5 = value
        End Set
    End Property

    Public Property Ripristino6 As Double
        Get
            Ripristino6 = Int_Ripristino6
        End Get
        Set(value As Double)
            Int_Ripristino6 = value
        End Set
    End Property

    Public Property Ripristino7 As Double
        Get
            Ripristino7 = Int_Ripristino7
        End Get
        Set(value As Double)
            Int_Ripristino7 = value
        End Set
    End Property

    Public Property Ripristino8 As Double
        Get
            Ripristino8 = Int_Ripristino8
        End Get
        Set(value As Double)
            Int_Ripristino8 = value
        End Set
    End Property

    Public Property Xmin As Double
        Get
            Xmin = Int_Xmin
        End Get
        Set(value As Double)
            Int_Xmin = value
        End Set
    End Property

    Public Property XminR As Double
        Get
            XminR = Int_XminR
        End Get
        Set(value As Double)
            Int_XminR = value
        End Set
    End Property

    Public Property Xmax As Double
        Get
            Xmax = Int_Xmax
        End Get
        Set(value As Double)
            Int_Xmax = value
        End Set
    End Property

    Public Property XmaxR As Double
        Get
            XmaxR = Int_XmaxR
        End Get
        Set(value As Double)
            Int_XmaxR = value
        End Set
    End Property

    Public Property Ymin As Double
        Get
            Ymin = Int_Ymin
        End Get
        Set(value As Double)
            Int_Ymin = value
        End Set
    End Property

    Public Property YminR As Double
        Get
            YminR = Int_YminR
        End Get
        Set(value As Double)
            Int_YminR = value
        End Set
    End Property

    Public Property Ymax As Double
        Get
            Ymax = Int_Ymax
        End Get
        Set(value As Double)
            Int_Ymax = value
        End Set
    End Property

    Public Property YmaxR As Double
        Get
            YmaxR = Int_YmaxR
        End Get
        Set(value As Double)
            Int_YmaxR = value
        End Set
    End Property

    Public Property Base As Double
        Get
            Base = Int_Base
        End Get
        Set(value As Double)
            Int_Base = value
        End Set
    End Property

    Public Property BaseR As Double
        Get
            BaseR = Int_BaseR
        End Get
        Set(value As Double)
            Int_BaseR = value
        End Set
    End Property

    Public Property Altezza As Double
        Get
            Altezza = Int_Altezza
        End Get
        Set(value As Double)
            Int_Altezza = value
        End Set
    End Property

    Public Property AltezzaR As Double
        Get
            AltezzaR = Int_AltezzaR
        End Get
        Set(value As Double)
            Int_AltezzaR = value
        End Set
    End Property

    Public Property Area As Double
        Get
            Area = Int_Area
        End Get
        Set(value As Double)
            Int_Area = value
        End Set
    End Property

    Public Property AreaR As Double
        Get
            AreaR = Int_AreaR
        End Get
        Set(value As Double)
            Int_AreaR = value
        End Set
    End Property

    Public Property XG As Double
        Get
            XG = Int_XG
        End Get
        Set(value As Double)
            Int_XG = value
        End Set
    End Property

    Public Property YG As Double
        Get
            YG = Int_YG
        End Get
        Set(value As Double)
            Int_YG = value
        End Set
    End Property

    Public Property XGR As Double
        Get
            XGR = Int_XGR
        End Get
        Set(value As Double)
            Int_XGR = value
        End Set
    End Property

    Public Property YGR As Double
        Get
            YGR = Int_YGR
        End Get
        Set(value As Double)
            Int_YGR = value
        End Set
    End Property

    ''' <summary>
    ''' Number of grid columns. Calcola_GeometriaSezione divides Base by it; because Base is a
    ''' Double, a zero count gives an infinite or NaN element width rather than an exception.
    ''' </summary>
    Public Property Nx As Integer
        Get
            Nx = Int_Nx
        End Get
        Set(value As Integer)
            Int_Nx = value
        End Set
    End Property

    Public Property NxR As Integer
        Get
            NxR = Int_NxR
        End Get
        Set(value As Integer)
            Int_NxR = value
        End Set
    End Property

    Public Property Ny As Integer
        Get
            Ny = Int_Ny
        End Get
        Set(value As Integer)
            Int_Ny = value
        End Set
    End Property

    Public Property NyR As Integer
        Get
            NyR = Int_NyR
        End Get
        Set(value As Integer)
            Int_NyR = value
        End Set
    End Property

    Public Property Xi(ByVal indexX As Integer, ByVal indexY As Integer) As Double
        Get
            Xi = Int_Xi(indexX, indexY)
        End Get
        Set(value As Double)
            Int_Xi(indexX, indexY) = value
        End Set
    End Property

    Public Property Yi(ByVal indexX As Integer, ByVal indexY As Integer) As Double
        Get
            Yi = Int_Yi(indexX, indexY)
        End Get
        Set(value As Double)
            Int_Yi(indexX, indexY) = value
        End Set
    End Property

    Public Property XiG(ByVal indexX As Integer, ByVal indexY As Integer) As Double
        Get
            XiG = Int_XiG(indexX, indexY)
        End Get
        Set(value As Double)
            Int_XiG(indexX, indexY) = value
        End Set
    End Property

    Public Property YiG(ByVal indexX As Integer, ByVal indexY As Integer) As Double
        Get
            YiG = Int_YiG(indexX, indexY)
        End Get
        Set(value As Double)
            Int_YiG(indexX, indexY) = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as Double although only 0 or 1 is written, so it can multiply areas and stresses
    ''' directly.
    ''' </summary>
    Public Property PienoVuoto(ByVal indexX As Integer, ByVal indexY As Integer) As Double
        Get
            PienoVuoto = Int_PienoVuoto(indexX, indexY)
        End Get
        Set(value As Double)
            Int_PienoVuoto(indexX, indexY) = value
        End Set
    End Property

    Public Property PienoVuoto_RINF(ByVal indexX As Integer, ByVal indexY As Integer) As Double
        Get
            PienoVuoto_RINF = Int_PienoVuoto_RINF(indexX, indexY)
        End Get
        Set(value As Double)
            Int_PienoVuoto_RINF(indexX, indexY) = value
        End Set
    End Property

    Public Property PienoVuoto_CLS(ByVal indexX As Integer, ByVal indexY As Integer) As Double
        Get
            PienoVuoto_CLS = Int_PienoVuoto_CLS(indexX, indexY)
        End Get
        Set(value As Double)
            Int_PienoVuoto_CLS(indexX, indexY) = value
        End Set
    End Property

    Public Property XiR(ByVal indexX As Integer, ByVal indexY As Integer) As Double
        Get
            XiR = Int_XiR(indexX, indexY)
        End Get
        Set(value As Double)
            Int_XiR(indexX, indexY) = value
        End Set
    End Property

    Public Property YiR(ByVal indexX As Integer, ByVal indexY As Integer) As Double
        Get
            YiR = Int_YiR(indexX, indexY)
        End Get
        Set(value As Double)
            Int_YiR(indexX, indexY) = value
        End Set
    End Property

    Public Property XiGR(ByVal indexX As Integer, ByVal indexY As Integer) As Double
        Get
            XiGR = Int_XiGR(indexX, indexY)
        End Get
        Set(value As Double)
            Int_XiGR(indexX, indexY) = value
        End Set
    End Property

    Public Property YiGR(ByVal indexX As Integer, ByVal indexY As Integer) As Double
        Get
            YiGR = Int_YiGR(indexX, indexY)
        End Get
        Set(value As Double)
            Int_YiGR(indexX, indexY) = value
        End Set
    End Property

    ''' <summary>
    ''' Rotated outer-contour mask; AreaR and the rotated centroid are summed over it, so it covers
    ''' concrete and product cells alike.
    ''' </summary>
    Public Property PienoVuotoR(ByVal indexX As Integer, ByVal indexY As Integer) As Double
        Get
            PienoVuotoR = Int_PienoVuotoR(indexX, indexY)
        End Get
        Set(value As Double)
            Int_PienoVuotoR(indexX, indexY) = value
        End Set
    End Property

    Public Property PienoVuoto_RINF_R(ByVal indexX As Integer, ByVal indexY As Integer) As Double
        Get
            PienoVuoto_RINF_R = Int_PienoVuoto_RINF_R(indexX, indexY)
        End Get
        Set(value As Double)
            Int_PienoVuoto_RINF_R(indexX, indexY) = value
        End Set
    End Property

    Public Property PienoVuoto_CLS_R(ByVal indexX As Integer, ByVal indexY As Integer) As Double
        Get
            PienoVuoto_CLS_R = Int_PienoVuoto_CLS_R(indexX, indexY)
        End Get
        Set(value As Double)
            Int_PienoVuoto_CLS_R(indexX, indexY) = value
        End Set
    End Property

    Public Property Deformazione(ByVal indexX As Integer, ByVal indexY As Integer) As Double
        Get
            Deformazione = Int_Deformazione(indexX, indexY)
        End Get
        Set(value As Double)
            Int_Deformazione(indexX, indexY) = value
        End Set
    End Property

    Public Property TensioneCalcestruzzo(ByVal indexX As Integer, ByVal indexY As Integer) As Double
        Get
            TensioneCalcestruzzo = Int_TensioneCalcestruzzo(indexX, indexY)
        End Get
        Set(value As Double)
            Int_TensioneCalcestruzzo(indexX, indexY) = value
        End Set
    End Property

    Public Property TensioneProdottoRipristino(ByVal indexX As Integer, ByVal indexY As Integer) As Double
        Get
            TensioneProdottoRipristino = Int_TensioneProdottoRipristino(indexX, indexY)
        End Get
        Set(value As Double)
            Int_TensioneProdottoRipristino(indexX, indexY) = value
        End Set
    End Property

    Public Property Xel As Double
        Get
            Xel = Int_Xel
        End Get
        Set(value As Double)
            Int_Xel = value
        End Set
    End Property

    Public Property Yel As Double
        Get
            Yel = Int_Yel
        End Get
        Set(value As Double)
            Int_Yel = value
        End Set
    End Property

    Public Property Ael As Double
        Get
            Ael = Int_Ael
        End Get
        Set(value As Double)
            Int_Ael = value
        End Set
    End Property

    Public Property XelR As Double
        Get
            XelR = Int_XelR
        End Get
        Set(value As Double)
            Int_XelR = value
        End Set
    End Property

    Public Property YelR As Double
        Get
            YelR = Int_YelR
        End Get
        Set(value As Double)
            Int_YelR = value
        End Set
    End Property


    Public Property AelR As Double
        Get
            AelR = Int_AelR
        End Get
        Set(value As Double)
            Int_AelR = value
        End Set
    End Property

    Public Property TetaRadianti As Double
        Get
            TetaRadianti = INT_TetaRadianti
        End Get
        Set(value As Double)
            INT_TetaRadianti = value
        End Set
    End Property

    ''' <summary>
    ''' Switches DefinisciDeformazioniLimite between the restored case, where the product's strains
    ''' take part, and the bare case with steels and concrete only.
    ''' </summary>
    Public Property Ripristinata As Boolean
        Get
            Ripristinata = Int_Ripristinata
        End Get
        Set(value As Boolean)
            Int_Ripristinata = value
        End Set
    End Property

    Public Property NumeroArmatureEsistenti As Integer
        Get
            NumeroArmatureEsistenti = Int_NumeroArmatureEsistenti
        End Get
        Set(value As Integer)
            Int_NumeroArmatureEsistenti = value
        End Set
    End Property

    '----------------------
    Public Property X_ArmatureEsistenti(ByVal index As Integer) As Double
        Get
            X_ArmatureEsistenti = Int_X_ArmatureEsistenti(index)
        End Get
        Set(value As Double)
            Int_X_ArmatureEsistenti(index) = value
        End Set
    End Property

    Public Property Y_ArmatureEsistenti(ByVal index As Integer) As Double
        Get
            Y_ArmatureEsistenti = Int_Y_ArmatureEsistenti(index)
        End Get
        Set(value As Double)
            Int_Y_ArmatureEsistenti(index) = value
        End Set
    End Property

    Public Property XR_ArmatureEsistenti(ByVal index As Integer) As Double
        Get
            XR_ArmatureEsistenti = Int_XR_ArmatureEsistenti(index)
        End Get
        Set(value As Double)
            Int_XR_ArmatureEsistenti(index) = value
        End Set
    End Property

    Public Property YR_ArmatureEsistenti(ByVal index As Integer) As Double
        Get
            YR_ArmatureEsistenti = Int_YR_ArmatureEsistenti(index)
        End Get
        Set(value As Double)
            Int_YR_ArmatureEsistenti(index) = value
        End Set
    End Property

    Public Property XG_ArmatureEsistenti(ByVal index As Integer) As Double
        Get
            XG_ArmatureEsistenti = Int_XG_ArmatureEsistenti(index)
        End Get
        Set(value As Double)
            Int_XG_ArmatureEsistenti(index) = value
        End Set
    End Property

    Public Property YG_ArmatureEsistenti(ByVal index As Integer) As Double
        Get
            YG_ArmatureEsistenti = Int_YG_ArmatureEsistenti(index)
        End Get
        Set(value As Double)
            Int_YG_ArmatureEsistenti(index) = value
        End Set
    End Property

    Public Property XGR_ArmatureEsistenti(ByVal index As Integer) As Double
        Get
            XGR_ArmatureEsistenti = Int_XGR_ArmatureEsistenti(index)
        End Get
        Set(value As Double)
            Int_XGR_ArmatureEsistenti(index) = value
        End Set
    End Property

    Public Property YGR_ArmatureEsistenti(ByVal index As Integer) As Double
        Get
            YGR_ArmatureEsistenti = Int_YGR_ArmatureEsistenti(index)
        End Get
        Set(value As Double)
            Int_YGR_ArmatureEsistenti(index) = value
        End Set
    End Property

    Public Property Diametro_ArmatureEsistenti(ByVal index As Integer) As Double
        Get
            Diametro_ArmatureEsistenti = Int_Diametro_ArmatureEsistenti(index)
        End Get
        Set(value As Double)
            Int_Diametro_ArmatureEsistenti(index) = value
        End Set
    End Property

    Public Property DiametroDegradato_ArmatureEsistenti(ByVal index As Integer) As Double
        Get
            DiametroDegradato_ArmatureEsistenti = Int_DiametroDegradato_ArmatureEsistenti(index)
        End Get
        Set(value As Double)
            Int_DiametroDegradato_ArmatureEsistenti(index) = value
        End Set
    End Property

    '-----------------------------------------------------
    Public Property Area_ArmatureEsistenti(ByVal index As Integer) As Double
        Get
            Area_ArmatureEsistenti = Int_Area_ArmatureEsistenti(index)
        End Get
        Set(value As Double)
            Int_Area_ArmatureEsistenti(index) = value
        End Set
    End Property

    Public Property Deformazione_ArmatureEsistenti(ByVal index As Integer) As Double
        Get
            Deformazione_ArmatureEsistenti = Int_Deformazione_ArmatureEsistenti(index)
        End Get
        Set(value As Double)
            Int_Deformazione_ArmatureEsistenti(index) = value
        End Set
    End Property

    Public Property Tensione_ArmatureEsistenti(ByVal index As Integer) As Double
        Get
            Tensione_ArmatureEsistenti = Int_Tensione_ArmatureEsistenti(index)
        End Get
        Set(value As Double)
            Int_Tensione_ArmatureEsistenti(index) = value
        End Set
    End Property

    Public Property NumeroArmatureIntegrative As Integer
        Get
            NumeroArmatureIntegrative = Int_NumeroArmatureIntegrative
        End Get
        Set(value As Integer)
            Int_NumeroArmatureIntegrative = value
        End Set
    End Property

    '----------------------
    Public Property X_ArmatureIntegrative(ByVal index As Integer) As Double
        Get
            X_ArmatureIntegrative = Int_X_ArmatureIntegrative(index)
        End Get
        Set(value As Double)
            Int_X_ArmatureIntegrative(index) = value
        End Set
    End Property

    Public Property Y_ArmatureIntegrative(ByVal index As Integer) As Double
        Get
            Y_ArmatureIntegrative = Int_Y_ArmatureIntegrative(index)
        End Get
        Set(value As Double)
            Int_Y_ArmatureIntegrative(index) = value
        End Set
    End Property

    Public Property XR_ArmatureIntegrative(ByVal index As Integer) As Double
        Get
            XR_ArmatureIntegrative = Int_XR_ArmatureIntegrative(index)
        End Get
        Set(value As Double)
            Int_XR_ArmatureIntegrative(index) = value
        End Set
    End Property

    Public Property YR_ArmatureIntegrative(ByVal index As Integer) As Double
        Get
            YR_ArmatureIntegrative = Int_YR_ArmatureIntegrative(index)
        End Get
        Set(value As Double)
            Int_YR_ArmatureIntegrative(index) = value
        End Set
    End Property

    Public Property XG_ArmatureIntegrative(ByVal index As Integer) As Double
        Get
            XG_ArmatureIntegrative = Int_XG_ArmatureIntegrative(index)
        End Get
        Set(value As Double)
            Int_XG_ArmatureIntegrative(index) = value
        End Set
    End Property

    Public Property YG_ArmatureIntegrative(ByVal index As Integer) As Double
        Get
            YG_ArmatureIntegrative = Int_YG_ArmatureIntegrative(index)
        End Get
        Set(value As Double)
            Int_YG_ArmatureIntegrative(index) = value
        End Set
    End Property

    Public Property XGR_ArmatureIntegrative(ByVal index As Integer) As Double
        Get
            XGR_ArmatureIntegrative = Int_XGR_ArmatureIntegrative(index)
        End Get
        Set(value As Double)
            Int_XGR_ArmatureIntegrative(index) = value
        End Set
    End Property

    Public Property YGR_ArmatureIntegrative(ByVal index As Integer) As Double
        Get
            YGR_ArmatureIntegrative = Int_YGR_ArmatureIntegrative(index)
        End Get
        Set(value As Double)
            Int_YGR_ArmatureIntegrative(index) = value
        End Set
    End Property

    Public Property Diametro_ArmatureIntegrative(ByVal index As Integer) As Double
        Get
            Diametro_ArmatureIntegrative = Int_Diametro_ArmatureIntegrative(index)
        End Get
        Set(value As Double)
            Int_Diametro_ArmatureIntegrative(index) = value
        End Set
    End Property

    '-----------------------------------------------------
    Public Property Area_ArmatureIntegrative(ByVal index As Integer) As Double
        Get
            Area_ArmatureIntegrative = Int_Area_ArmatureIntegrative(index)
        End Get
        Set(value As Double)
            Int_Area_ArmatureIntegrative(index) = value
        End Set
    End Property

    Public Property Deformazione_ArmatureIntegrative(ByVal index As Integer) As Double
        Get
            Deformazione_ArmatureIntegrative = Int_Deformazione_ArmatureIntegrative(index)
        End Get
        Set(value As Double)
            Int_Deformazione_ArmatureIntegrative(index) = value
        End Set
    End Property

    Public Property Tensione_ArmatureIntegrative(ByVal index As Integer) As Double
        Get
            Tensione_ArmatureIntegrative = Int_Tensione_ArmatureIntegrative(index)
        End Get
        Set(value As Double)
            Int_Tensione_ArmatureIntegrative(index) = value
        End Set
    End Property

    ''' <summary>
    ''' Lowest Y over all bars, or the section's Ymin when there are no bars, as set by
    ''' Calcola_Ymin_Armature.
    ''' </summary>
    Public Property Ymin_Armature As Double
        Get
            Ymin_Armature = Int_Ymin_Armature
        End Get
        Set(value As Double)
            Int_Ymin_Armature = value
        End Set
    End Property

    Public Property YminR_Armature As Double
        Get
            YminR_Armature = Int_YminR_Armature
        End Get
        Set(value As Double)
            Int_YminR_Armature = value
        End Set
    End Property


    Public Property Ymax_Armature As Double
        Get
            Ymax_Armature = Int_Ymax_Armature
        End Get
        Set(value As Double)
            Int_Ymax_Armature = value
        End Set
    End Property

    Public Property YmaxR_Armature As Double
        Get
            YmaxR_Armature = Int_YmaxR_Armature
        End Get
        Set(value As Double)
            Int_YmaxR_Armature = value
        End Set
    End Property

    ''' <summary>
    ''' Lowest centre Y among product elements of the unrotated grid. When no element is product it
    ''' keeps its seed, the top-row centre, and so ends up above YPmax.
    ''' </summary>
    Public Property YPmin As Double
        Get
            YPmin = Int_YPmin
        End Get
        Set(value As Double)
            Int_YPmin = value
        End Set
    End Property

    Public Property YPmin_R As Double
        Get
            YPmin_R = Int_YPmin_R
        End Get
        Set(value As Double)
            Int_YPmin_R = value
        End Set
    End Property

    Public Property YPmax As Double
        Get
            YPmax = Int_YPmax
        End Get
        Set(value As Double)
            Int_YPmax = value
        End Set
    End Property

    Public Property YPmax_R As Double
        Get
            YPmax_R = Int_YPmax_R
        End Get
        Set(value As Double)
            Int_YPmax_R = value
        End Set
    End Property

    ''' <summary>
    ''' Same extent over the concrete mask, with the same crossed seeds when no element is concrete.
    ''' </summary>
    Public Property YClsmin As Double
        Get
            YClsmin = Int_YClsmin
        End Get
        Set(value As Double)
            Int_YClsmin = value
        End Set
    End Property

    Public Property YClsmin_R As Double
        Get
            YClsmin_R = Int_YClsmin_R
        End Get
        Set(value As Double)
            Int_YClsmin_R = value
        End Set
    End Property

    Public Property YClsmax As Double
        Get
            YClsmax = Int_YClsmax
        End Get
        Set(value As Double)
            Int_YClsmax = value
        End Set
    End Property

    Public Property YClsmax_R As Double
        Get
            YClsmax_R = Int_YClsmax_R
        End Get
        Set(value As Double)
            Int_YClsmax_R = value
        End Set
    End Property

    'CALCESTRUZZO
    Public Property Calcestruzzo As Calcestruzzo
        Get
            Calcestruzzo = Int_Calcestruzzo
        End Get
        Set(value As Calcestruzzo)
            Int_Calcestruzzo = value
        End Set
    End Property

    'ACCIAIO
    Public Property AcciaioEsistente As Acciaio
        Get
            AcciaioEsistente = Int_AcciaioEsistente
        End Get
        Set(value As Acciaio)
            Int_AcciaioEsistente = value
        End Set
    End Property

    Public Property AcciaioIntegrativo As Acciaio
        Get
            AcciaioIntegrativo = Int_AcciaioIntegrativo
        End Get
        Set(value As Acciaio)
            Int_AcciaioIntegrativo = value
        End Set
    End Property


    Public Property ProdottoRipristino As Calcestruzzo
        Get
            ProdottoRipristino = Int_ProdottoRipristino
        End Get
        Set(value As Calcestruzzo)
            Int_ProdottoRipristino = value
        End Set
    End Property

    ''' <summary>
    ''' Tension strain limit chosen by DefinisciDeformazioniLimite. It starts at -1.0 and is
    ''' replaced by the product's etU or by the negated eu of either steel according to the
    ''' comparisons there.
    ''' </summary>
    Public Property etU_Limite As Double
        Get
            etU_Limite = Int_etU_Limite
        End Get
        Set(value As Double)
            Int_etU_Limite = value
        End Set
    End Property

    Public Property ec2_limite_Compressione As Double
        Get
            ec2_limite_Compressione = Int_ec2_limite_Compressione
        End Get
        Set(value As Double)
            Int_ec2_limite_Compressione = value
        End Set
    End Property

    Public Property ecu_limite_Compressione As Double
        Get
            ecu_limite_Compressione = Int_ecu_limite_Compressione
        End Get
        Set(value As Double)
            Int_ecu_limite_Compressione = value
        End Set
    End Property


    ''' <summary>
    ''' Lower end of the Y range where the tension limit is checked; the governing material in
    ''' DefinisciDeformazioniLimite decides it.
    ''' </summary>
    Public Property Ymin_limite As Double
        Get
            Ymin_limite = Int_Ymin_limite
        End Get
        Set(value As Double)
            Int_Ymin_limite = value
        End Set
    End Property

    Public Property Ymin_limite_R As Double
        Get
            Ymin_limite_R = Int_Ymin_limite_R
        End Get
        Set(value As Double)
            Int_Ymin_limite_R = value
        End Set
    End Property

    Public Property Ymax_limite As Double
        Get
            Ymax_limite = Int_Ymax_limite
        End Get
        Set(value As Double)
            Int_Ymax_limite = value
        End Set
    End Property

    Public Property Ymax_limite_R As Double
        Get
            Ymax_limite_R = Int_Ymax_limite_R
        End Get
        Set(value As Double)
            Int_Ymax_limite_R = value
        End Set
    End Property


    Public Property e As Double
        Get
            e = Int_e
        End Get
        Set(value As Double)
            Int_e = value
        End Set
    End Property

    Public Property f As Double
        Get
            f = Int_f
        End Get
        Set(value As Double)
            Int_f = value
        End Set
    End Property

    Public Property d1 As Double
        Get
            d1 = Int_d1
        End Get
        Set(value As Double)
            Int_d1 = value
        End Set
    End Property

    Public Property hp As Double
        Get
            hp = Int_hp
        End Get
        Set(value As Double)
            Int_hp = value
        End Set
    End Property

    Public Property Z1 As Double
        Get
            Z1 = Int_Z1
        End Get
        Set(value As Double)
            Int_Z1 = value
        End Set
    End Property

    Public Property Z2 As Double
        Get
            Z2 = Int_Z2
        End Get
        Set(value As Double)
            Int_Z2 = value
        End Set
    End Property

    'Routine per il calcolo delle coordinate minima e massima del Poligono della Sezione
    Public Sub Calcola_Xmin() 'routine che calcola le coordinate minime della sezione
        Dim i As Integer
        ' Seeds with vertex 0 and scans indices 1 to NumeroVertici inclusive. For example, X = 0,
        ' 30, 30, 0, 0 gives Xmin 0. Calcola_Base reads the result.
        Xmin = X(0)
        For i = 1 To NumeroVertici
            If X(i) < Xmin Then Xmin = X(i)
        Next
    End Sub

    Public Sub Calcola_Xmax() 'routine che calcola le coordinate massime della sezione
        Dim i As Integer
        ' Mirror of Calcola_Xmin. Both must run before Calcola_Base, which subtracts their
        ' results.
        Xmax = X(0)
        For i = 1 To NumeroVertici
            If X(i) > Xmax Then Xmax = X(i)
        Next
    End Sub

    Public Sub Calcola_Ymin() 'routine che calcola le coordinate minime della sezione
        Dim i As Integer
        ' The result becomes the grid origin in Y and the fallback extent in the bar routines, so
        ' it must be computed before either.
        Ymin = Me.Y(0)
        For i = 1 To NumeroVertici
            If Me.Y(i) < Ymin Then Ymin = Me.Y(i)
        Next
    End Sub

    Public Sub Calcola_Ymax() 'routine che calcola le coordinate massime della sezione
        Dim i As Integer
        ' Upper Y of the unrotated contour. Calcola_Altezza subtracts Ymin from it, and it is the
        ' fallback for Calcola_Ymax_Armature.
        Ymax = Me.Y(0)
        For i = 1 To NumeroVertici
            If Me.Y(i) > Ymax Then Ymax = Me.Y(i)
        Next
    End Sub

    'Routine che calcolano la Ymin e Ymax della Armature della Sezione
    'routine che calcola le coordinate minime della sezione
    Public Sub Calcola_Ymin_Armature()
        Dim i As Integer
        ' With existing bars, seeds from bar 1, scans existing bars 2 to n, then scans every added
        ' bar, which gives the lowest Y of any bar. For example, existing Y 5 and 45 with added Y
        ' 3 give 3.
        If NumeroArmatureEsistenti > 0 Then
            Ymin_Armature = Int_Y_ArmatureEsistenti(1)
            For i = 2 To NumeroArmatureEsistenti
                If Int_Y_ArmatureEsistenti(i) < Ymin_Armature Then Ymin_Armature = Int_Y_ArmatureEsistenti(i)
            Next
            If NumeroArmatureIntegrative > 0 Then
                For i = 1 To NumeroArmatureIntegrative
                    If Int_Y_ArmatureIntegrative(i) < Ymin_Armature Then Ymin_Armature = Int_Y_ArmatureIntegrative(i)
                Next
            End If
        End If
        ' With no existing bars, the minimum comes from the added bars alone, or falls back to the
        ' section's Ymin when there are none. Calcola_Ymin must therefore already have run.
        If NumeroArmatureEsistenti = 0 Then
            Ymin_Armature = Ymin
            If NumeroArmatureIntegrative > 0 Then
                Ymin_Armature = Int_Y_ArmatureIntegrative(1)
                For i = 2 To NumeroArmatureIntegrative
                    If Int_Y_ArmatureIntegrative(i) < Ymin_Armature Then Ymin_Armature = Int_Y_ArmatureIntegrative(i)
                Next
            Else
                Ymin_Armature = Ymin
            End If
        End If
    End Sub

    'routine che calcola le coordinate massime della Armature
    Public Sub Calcola_Ymax_Armature()
        Dim i As Integer
        If NumeroArmatureEsistenti > 0 Then
            ' Same scheme as the minimum, keeping the highest Y over existing bars and then added
            ' bars.
            Ymax_Armature = Int_Y_ArmatureEsistenti(1)
            For i = 2 To NumeroArmatureEsistenti
                If Int_Y_ArmatureEsistenti(i) > Ymax_Armature Then Ymax_Armature = Int_Y_ArmatureEsistenti(i)
            Next
            If NumeroArmatureIntegrative > 0 Then
                For i = 1 To NumeroArmatureIntegrative
                    If Int_Y_ArmatureIntegrative(i) > Ymax_Armature Then Ymax_Armature = Int_Y_ArmatureIntegrative(i)
                Next
            End If
        End If

        ' With no existing bars, the maximum comes from the added bars, or falls back to Ymax when
        ' there are no bars at all.
        If NumeroArmatureEsistenti = 0 Then
            Ymax_Armature = Ymax
            If NumeroArmatureIntegrative > 0 Then
                Ymax_Armature = Int_Y_ArmatureIntegrative(1)
                For i = 2 To NumeroArmatureIntegrative
                    If Int_Y_ArmatureIntegrative(i) > Ymax_Armature Then Ymax_Armature = Int_Y_ArmatureIntegrative(i)
                Next
            Else
                Ymax_Armature = Ymax
            End If
        End If
    End Sub

    Public Sub Calcola_Base() 'routine che calcola la base della sezione
        ' Depends on Calcola_Xmin and Calcola_Xmax having stored their results;
        ' Calcola_GeometriaSezione calls them in that order.
        Base = Xmax - Xmin
    End Sub

    Public Sub Calcola_Altezza() 'routine che calcola l'altezza della sezione
        ' Depends on Calcola_Ymin and Calcola_Ymax having run first.
        Altezza = Ymax - Ymin
        'NOTA BENE BASE e ALTEZZA appartenendo alla classe dichiarata con il prefisso Int_ 
        'dovrebbero essere VISIBILI nell'intera procedura
    End Sub

    'SEZIONE DEL TIPO GENERICA extra-system
    '-------------------------------------------------------------
    Public Sub Calcola_GeometriaSezione()     'Routine per il calcolo delle caratteristiche geometriche-meccaniche della sezione 
        ' Builds the unrotated grid in a fixed order: extents, element size, centres, masks,
        ' product and concrete extents, area, centroid, and centroid-relative bar offsets, then
        ' DefinisciDeformazioniLimite. Each step reads fields stored by the step before, so the
        ' steps cannot be reordered. Nx, Ny and the contours must be set beforehand.
        Dim i, j As Integer
        'Geometria Iniziale
        Calcola_Xmin()
        Calcola_Xmax()
        Calcola_Ymin()
        Calcola_Ymax()
        'Estensione Armatura Esistente
        Calcola_Ymin_Armature()
        Calcola_Ymax_Armature()

        Calcola_Base()  ' routine che calcola Base della sezione
        Calcola_Altezza()  ' routine che calcola Altezza della sezione

        ' Element size is rounded to two decimals, so the grid spans Nx*Xel, which can differ
        ' slightly from Base. For example, Base 30 and Nx 10 give Xel 3; Altezza 50 and Ny 20 give
        ' Yel 2.5 and Ael 7.5. Base 10 and Nx 3 give Xel 3.33 and a span of 9.99.
        Xel = Math.Round(Base / Nx, 2)   'dimensione variabile in X dell'elemento che compone la sezione
        Yel = Math.Round(Altezza / Ny, 2) 'dimensione variabile in Y dell'elemento che compone la sezione
        Ael = Math.Round(Xel * Yel, 2)    'Area dell'elemento che compone la sezione

        'Calcolo delle coordinate dei vertici dei rettangoli elementari che compongono la sezione
        '-------------------------------------------------------------------------------------
        For j = 1 To Ny
            For i = 1 To Nx
                ' Centres sit half an element in from the minimum corner. With Xmin 0 and Xel 3,
                ' column 1 is at 1.5 and column 10 at 28.5. From here on each element is
                ' represented only by its centre.
                Xi(i, j) = Xmin + Xel / 2 + (i - 1) * Xel
                Yi(i, j) = Ymin + Yel / 2 + (j - 1) * Yel
            Next i
        Next j

        'Calcolo se gli elementi sono interni o esterni alla sezione
        '-------------------------------------------------------------------------------------
        For j = 1 To Ny
            For i = 1 To Nx
                ' InPoly reads the rotated contour XR/YR, so this mask depends on what
                ' RuotaSezione last stored there. At angle 0 those arrays equal X/Y rounded to two
                ' decimals.
                PienoVuoto(i, j) = InPoly(Xi(i, j), Yi(i, j))
            Next i
        Next j

        'Calcolare gli elementi interni al rinforzo 
        '---------------------------------------------------------------------------------------------
        For j = 1 To Ny
            For i = 1 To Nx
                ' An element is product when its centre is inside the outer contour but outside
                ' the _DEG contour. A centre inside both contours gives 1 and 1 here, so it gets 0
                ' and is left to the concrete mask below.
                If (InPoly(Xi(i, j), Yi(i, j)) = 1) And (InPoly_DEG(Xi(i, j), Yi(i, j)) = 0) Then
                    PienoVuoto_RINF(i, j) = 1
                Else
                    PienoVuoto_RINF(i, j) = 0
                End If
            Next i
        Next j

        'Calcolare YPmin e YPmax nella sezione originale
        YPmin = Yi(Nx, Ny)
        ' Seeds are the opposite extremes of the grid, the top-row and the bottom-row centres, so
        ' any product element pulls them inward. With no product element they stay crossed, with
        ' YPmin above YPmax.
        YPmax = Yi(1, 1)
        For j = 1 To Ny
            For i = 1 To Nx
                If PienoVuoto_RINF(i, j) = 1 Then
                    If Yi(i, j) < YPmin Then YPmin = Yi(i, j)
                    If Yi(i, j) > YPmax Then YPmax = Yi(i, j)
                End If
            Next i
        Next j

        'Calcolo pieno vuoto degli elementi di CLS  
        'el Pieno Vuoto è 1 se hanno un pezzo di rettangolo 0 se non ne hanno
        '_____________________________________________________________________________________
        For j = 1 To Ny
            For i = 1 To Nx
                ' Difference of two 0/1 masks. It cannot be -1, because _RINF is 1 only where the
                ' same InPoly call gave 1, so the result is 1 exactly for elements inside both
                ' contours.
                PienoVuoto_CLS(i, j) = PienoVuoto(i, j) - PienoVuoto_RINF(i, j)
            Next i
        Next j

        'Calcolare YClsmin e YClsmax nella sezione originale
        YClsmin = Yi(Nx, Ny)
        ' Same crossed-seed scheme as for the product extent, applied to the concrete mask.
        YClsmax = Yi(1, 1)
        For j = 1 To Ny
            For i = 1 To Nx
                If PienoVuoto_CLS(i, j) = 1 Then
                    If Yi(i, j) < YClsmin Then YClsmin = Yi(i, j)
                    If Yi(i, j) > YClsmax Then YClsmax = Yi(i, j)
                End If
            Next i
        Next j

        'Calcolo dell'area della sezione originale solo calcestruzzo sezione originale ciò che rimane
        'dopo avere tolto il rinforzo 
        'In Cls_Orig va i risultati delle formule al posto di CLS_2 quelle dell Prodotto rinforzo vanno in CLS_1
        'se prodotto di riapristino 0 ci sarà solo Cls_orig
        '_____________________________________________________________________________________________________
        Area = 0
        ' Area counts every inside element, concrete and product alike. For example, 80 inside
        ' cells with Ael 7.5 give 600.
        For j = 1 To Ny
            For i = 1 To Nx
                Area = Area + (Ael * PienoVuoto(i, j))
            Next i
        Next j

        'Calcolo delle coordinate del baricentro di estensione dall'inizio alla fine delle armature
        '_____________________________________________________________________________________
        XG = 0
        ' The first moments call InPoly again instead of reading the stored mask; for the same
        ' centre both give the same 0 or 1.
        YG = 0
        For j = 1 To Ny
            For i = 1 To Nx
                XG = XG + (Ael * InPoly(Xi(i, j), Yi(i, j)) * Xi(i, j))
            Next i
        Next j
        ' The centroid is rounded to two decimals. For example, an area of 600 and a moment sum of
        ' 9000 give XG 15. If no centre is inside, Area is 0 and the Double division yields NaN
        ' instead of throwing.
        XG = Math.Round(XG / Area, 2)

        For j = 1 To Ny
            For i = 1 To Nx
                YG = YG + (Ael * InPoly(Xi(i, j), Yi(i, j)) * Yi(i, j))
            Next i
        Next j
        YG = Math.Round(YG / Area, 2)

        'Calcolo delle coordinate dei vertici XiG(i,j),YiG(i,j)  rettangoli rispetto al centro 
        'di estensione dall'inizio alla fine delle Armature
        For j = 1 To Ny
            For i = 1 To Nx
                ' The strain plane multiplies these centroid-relative coordinates, so at the
                ' centroid the curvature terms contribute nothing and the strain equals EpsilonG.
                XiG(i, j) = Xi(i, j) - XG
                YiG(i, j) = Yi(i, j) - YG
            Next i
        Next j

        'Calcola delle coordinate delle armature esistenti riferite al centro di estensione
        '_____________________________________________________________________________________
        For i = 1 To NumeroArmatureEsistenti
            ' Bars are shifted by the same centroid, so their strains follow the grid's strain
            ' plane. Only the first NumeroArmatureEsistenti bars are touched.
            XG_ArmatureEsistenti(i) = X_ArmatureEsistenti(i) - XG
            YG_ArmatureEsistenti(i) = Y_ArmatureEsistenti(i) - YG
        Next i

        'Calcola delle coordinate delle armature integrative riferite al centro
        '_____________________________________________________________________________________
        For i = 1 To NumeroArmatureIntegrative
            XG_ArmatureIntegrative(i) = X_ArmatureIntegrative(i) - XG
            YG_ArmatureIntegrative(i) = Y_ArmatureIntegrative(i) - YG
        Next i
        '_____________________________________________________________________________________

        'Routine che definisce i campi di variazione (limite superiore ed inferiore) delle deformazioni
        DefinisciDeformazioniLimite()
        '_____________________________________________________________________________________
    End Sub

    ''' <summary>
    ''' Applies the plane strain field EpsilonG + ChiX*y + ChiY*x to each unrotated element, using
    ''' offsets from the centroid; ChiX multiplies the Y offset. For example, EpsilonG 0.001, ChiX
    ''' 0.0001, ChiY 0 and a Y offset of 10 give 0.002. XiG/YiG must already have been filled by
    ''' Calcola_GeometriaSezione.
    ''' </summary>
    Public Sub Calcola_DeformazioneSezione(ByVal deformata As Deformata) 'routine che calcola le deformazioni in ogni rettangolo
        Dim i, j As Integer
        For j = 1 To Ny
            For i = 1 To Nx
                Deformazione(i, j) = deformata.EpsilonG + deformata.ChiX * YiG(i, j) + deformata.ChiY * XiG(i, j)
                ' Strains are rounded to five decimals here and to ten in Calcola_Sollecitazione,
                ' so the two routines store strains at different resolutions.
                Deformazione(i, j) = Math.Round(Deformazione(i, j), 5)
            Next i
        Next j
    End Sub

    'Routine che calcola la deformazione nelle barre di Armatura Esistente e Armatura esistente
    Public Sub Calcola_DeformazioneArmatureEsistenti(ByVal deformata As Deformata)
        Dim i As Integer
        ' Same strain plane evaluated at each existing bar's centroid-relative position, rounded
        ' to five decimals.
        For i = 1 To NumeroArmatureEsistenti
            Deformazione_ArmatureEsistenti(i) = deformata.EpsilonG + deformata.ChiX * YG_ArmatureEsistenti(i) + deformata.ChiY * XG_ArmatureEsistenti(i)
            Deformazione_ArmatureEsistenti(i) = Math.Round(Deformazione_ArmatureEsistenti(i), 5)
        Next i
    End Sub


    Public Sub Calcola_DeformazioneArmatureIntegrative(ByVal deformata As Deformata)
        Dim i As Integer
        For i = 1 To NumeroArmatureIntegrative
            ' Same evaluation for the added bars, bounded by their own count.
            Deformazione_ArmatureIntegrative(i) = deformata.EpsilonG + deformata.ChiX * YG_ArmatureIntegrative(i) + deformata.ChiY * XG_ArmatureIntegrative(i)
            Deformazione_ArmatureIntegrative(i) = Math.Round(Deformazione_ArmatureIntegrative(i), 5)
        Next i
    End Sub

    'Definisce le deformazioni massime limite delle tre tipologie di elementi CLS-Prodotto Ripristino-Ferri Esistenti e Ferri Integrativi 
    Public Sub DefinisciDeformazioniLimite()
        'cerchiamo la deformazione limite TENSIONE 
        If Ripristinata = True And ProdottoRipristino.etU <> 0 Then
            ' For a restored section whose product has a nonzero etU, the limit is the larger of
            ' -1.0 and etU, then replaced by -eu whenever its negation exceeds either steel's eu.
            ' For example, etU -0.005 with eu 0.01 and 0.0675 gives -0.005. With etU -0.02 and eu
            ' 0.01, the existing steel governs and the result is -0.01.
            etU_Limite = -1.0
            If etU_Limite < ProdottoRipristino.etU Then etU_Limite = ProdottoRipristino.etU
            If (-etU_Limite) > AcciaioEsistente.eu Then etU_Limite = -AcciaioEsistente.eu
            If (-etU_Limite) > AcciaioIntegrativo.eu Then etU_Limite = -AcciaioIntegrativo.eu
            'Ora 
            'verificare se limite è quello di esistente e integrativo 
            If etU_Limite = -AcciaioEsistente.eu Or etU_Limite = -AcciaioIntegrativo.eu Then
                ' The governing material picks the Y range: steel gives the rotated bar extent,
                ' the product gives its rotated element extent, and otherwise the range is 0 to
                ' AltezzaR. The equality tests work because etU_Limite was assigned from exactly
                ' those values. If steel and product share the value, the steel branch wins
                ' because it is tested first.
                Ymin_limite = YminR_Armature
                Ymax_limite = YmaxR_Armature
            ElseIf etU_Limite = ProdottoRipristino.etU Then
                Ymin_limite = YPmin_R
                Ymax_limite = YPmax_R
            Else
                ' Reached when the -1.0 seed survives and matches neither a steel's -eu nor the
                ' product's etU.
                Ymin_limite = 0.0
                Ymax_limite = AltezzaR
            End If
        Else
            ' Without a restored product, or when its etU is zero, only the two steels compete
            ' against the -1.0 seed. For example, eu 0.01 and 0.0675 give -0.01 and the
            ' existing-bar extent.
            etU_Limite = -1.0
            If (-etU_Limite) > AcciaioEsistente.eu Then etU_Limite = -AcciaioEsistente.eu
            If (-etU_Limite) > AcciaioIntegrativo.eu Then etU_Limite = -AcciaioIntegrativo.eu
            'Ora 
            'verificare se limite è quello di esistente e integrativo 
            If etU_Limite = -AcciaioEsistente.eu Or etU_Limite = -AcciaioIntegrativo.eu Then
                Ymin_limite = YminR_Armature
                Ymax_limite = YmaxR_Armature
            Else
                Ymin_limite = 0.0
                Ymax_limite = AltezzaR
            End If
        End If

        ' Compression limits: an unrestored section uses the concrete's own ec2/ecU pair.
        If Ripristinata = False Then
            ec2_limite_Compressione = Me.Calcestruzzo.ec2
            ecu_limite_Compressione = Me.Calcestruzzo.ecU
        End If

        'Verifichiamo le deformazioni massime a compressioni nella situazione Ripristinata
        If Ripristinata = True Then
            ' For a restored section the pair comes from one material: the concrete when the
            ' product's ecU is larger, otherwise the product, including when the two values are
            ' equal.
            If ProdottoRipristino.ecU > Me.Calcestruzzo.ecU Then
                ec2_limite_Compressione = Me.Calcestruzzo.ec2
                ecu_limite_Compressione = Me.Calcestruzzo.ecU
            Else
                ec2_limite_Compressione = ProdottoRipristino.ec2
                ecu_limite_Compressione = ProdottoRipristino.ecU
            End If
        End If
    End Sub

    ''' <summary>
    ''' Evaluates one trial strain plane on the rotated configuration and returns resultants per
    ''' material. N is the sum of stress times area; MX adds stress times area times the rotated Y
    ''' offset; MY uses the X offset. RuotaSezione must have filled the rotated grid, masks, bar
    ''' positions and AelR first. The four Sollecitazione arguments are reset and filled in place,
    ''' and ByRef lets the caller see the results whether that type is a class or a structure.
    ''' </summary>
    Public Sub Calcola_Sollecitazione(ByVal deformata As Deformata, ByRef SollCalcestruzzo As Sollecitazione, ByRef SollAcciaioEsistente As Sollecitazione, ByRef SollAcciaioIntegrativo As Sollecitazione, ByRef SollProdottoRipristino As Sollecitazione)
        'Precisazione WORDS TO THE WISE
        'In generale i ferri di ricoprimento andrebbero calcolati a parte sia quelli Esistenti sia Integrativi 
        'Nella verifica TENSO-TEFLESSIONE I ferri di ricoprimento sia quelli Esistenti che Integrativi 
        'Vengono considerati come UNICA sezione ed unica area.
        'Comunque per la verifica servono i risultati per cui si dovrà tenerne conto
        'Il Cls del calcestruzzo del secondo strato
        'deve avere però le caratteristiche del Ripristino del Prodotto avrà i parametri 

        'Calcolo le Tensioni ed Iperstatiche nel CALCESTRUZZO ESISTENTE 
        'E NEL PRODOTTO DI RIPRISTINO
        'Se la deformazione è >0 si ha 8 di Calcestruzzo si a già considerato il Baricentro della 
        'sezione base di appoggio della porzione di sezione a deformazione >0 ed il
        'Baricentro della sezione Reagente il Baricentro della sezione si riferisce CLS esistente 
        '+ PRODOTTO DI RIPRISTINO

        'SEZIONE CON ARMATURE NON RUOTATA
        'ARMATURE ESISTENTI, INTEGRATIVE E CALCESTRUZZO RIPRISTINATO  RUOTATE###########################

        'Calcola Deformazione per sezione ESISTENTE SEZIONE INTEGRATIVA ED IL PRODOTTO DI RIPRISTINO 
        'SE ESISTE SONO STATE RUOTATE
        Dim i, j As Integer
        ' Strain is computed on every rotated element, inside or not. The masks are applied only
        ' when stresses are formed. Rounding here is to ten decimals.
        For j = 1 To NyR
            For i = 1 To NxR
                Deformazione(i, j) = deformata.EpsilonG + deformata.ChiX * YiGR(i, j) + deformata.ChiY * XiGR(i, j)
                Deformazione(i, j) = Math.Round(Deformazione(i, j), 10)
            Next i
        Next j

        ' Bar strains use the same plane at the rotated, centroid-relative bar positions, so the
        ' steel and the grid stay strain-compatible.
        If NumeroArmatureEsistenti > 0 Then
            For i = 1 To NumeroArmatureEsistenti
                Deformazione_ArmatureEsistenti(i) = deformata.EpsilonG + deformata.ChiX * YGR_ArmatureEsistenti(i) + deformata.ChiY * XGR_ArmatureEsistenti(i)
                Deformazione_ArmatureEsistenti(i) = Math.Round(Deformazione_ArmatureEsistenti(i), 10)
            Next i
        End If
        '----------------------------------------------------------------------------------
        If NumeroArmatureIntegrative > 0 Then
            For i = 1 To NumeroArmatureIntegrative
                Deformazione_ArmatureIntegrative(i) = deformata.EpsilonG + deformata.ChiX * YGR_ArmatureIntegrative(i) + deformata.ChiY * XGR_ArmatureIntegrative(i)
                Deformazione_ArmatureIntegrative(i) = Math.Round(Deformazione_ArmatureIntegrative(i), 10)
            Next i
        End If

        'Determinazione delle tensioni nelle armature esistenti 
        'Calcola Tensione in esistente base alla deformazione
        '------------------------------------------------------------------
        If NumeroArmatureEsistenti > 0 Then
            For i = 1 To NumeroArmatureEsistenti
                ' Stress comes from each steel's own Calcola_Tensione and is rounded to two
                ' decimals before it is summed below.
                Tensione_ArmatureEsistenti(i) = Math.Round(AcciaioEsistente.Calcola_Tensione(Deformazione_ArmatureEsistenti(i)), 2)
            Next i
        End If
        'Determinazione delle tensioni nelle armature integrative 
        '------------------------------------------------------------------
        If NumeroArmatureIntegrative > 0 Then
            For i = 1 To NumeroArmatureIntegrative
                Tensione_ArmatureIntegrative(i) = Math.Round(AcciaioIntegrativo.Calcola_Tensione(Deformazione_ArmatureIntegrative(i)), 2)
            Next i
        End If

        'Determinazione delle Tensioni nel Calcestruzzo Esistente
        '------------------------------------------------------------------
        SollCalcestruzzo.N = 0.0
        SollCalcestruzzo.MX = 0.0
        SollCalcestruzzo.MY = 0.0
        ' Concrete stress comes from the material law and is multiplied by the concrete mask, so
        ' product and empty elements contribute zero whatever the law returns for their strain.
        For j = 1 To NyR
            For i = 1 To NxR
                TensioneCalcestruzzo(i, j) = Math.Round(Calcestruzzo.Calcola_Tensione(Deformazione(i, j)) * PienoVuoto_CLS_R(i, j), 2)
            Next i
        Next j

        ' Each element adds its stress times AelR, and times its Y or X offset for the moments.
        ' For example, stress -10 on AelR 7.5 at a Y offset of 20 adds -75 to N and -1500 to MX.
        For j = 1 To NyR
            For i = 1 To NxR
                SollCalcestruzzo.N = SollCalcestruzzo.N + TensioneCalcestruzzo(i, j) * AelR
                SollCalcestruzzo.MX = SollCalcestruzzo.MX + TensioneCalcestruzzo(i, j) * AelR * YiGR(i, j)
                SollCalcestruzzo.MY = SollCalcestruzzo.MY + TensioneCalcestruzzo(i, j) * AelR * XiGR(i, j)
            Next i
        Next j

        'Determinazione delle Tensioni nel Prodotto di Ripristino
        'Sommare Sollecitazione trasportata dall'Origine degli assi al Baricentro della porzione di 
        'Sezione base di appoggio della Zona soggetta a Deformazione >0
        '------------------------------------------------------------------
        SollProdottoRipristino.N = 0.0
        SollProdottoRipristino.MX = 0.0
        SollProdottoRipristino.MY = 0.0

        ' The product uses the same strains with the _RINF mask, so each inside element feeds at
        ' most one of the two materials.
        For j = 1 To NyR
            For i = 1 To NxR
                TensioneProdottoRipristino(i, j) = Math.Round(ProdottoRipristino.Calcola_Tensione(Deformazione(i, j)) * PienoVuoto_RINF_R(i, j), 2)
            Next i
        Next j

        For j = 1 To NyR
            For i = 1 To NxR
                SollProdottoRipristino.N = SollProdottoRipristino.N + TensioneProdottoRipristino(i, j) * AelR
                SollProdottoRipristino.MX = SollProdottoRipristino.MX + TensioneProdottoRipristino(i, j) * AelR * YiGR(i, j)
                SollProdottoRipristino.MY = SollProdottoRipristino.MY + TensioneProdottoRipristino(i, j) * AelR * XiGR(i, j)
            Next i
        Next j

        'SOMMATORIA CALCOLO SOLLECITAZIONI FINALI DELLA SEZIONE

        'Andamento delle Deformazioni nell'Armatura Esistente (e nell'Armatura Integrativa) 
        'Sommare Sollecitazione trasportata dall'Origine degli assi al Baricentro della Sezione
        '------------------------------------------------------------------
        SollAcciaioEsistente.N = 0.0
        SollAcciaioEsistente.MX = 0.0
        SollAcciaioEsistente.MY = 0.0
        ' Steel resultants use each bar's own area instead of AelR, with lever arms about the same
        ' rotated centroid as the grid.
        If NumeroArmatureEsistenti > 0 Then
            For i = 1 To NumeroArmatureEsistenti
                SollAcciaioEsistente.N = SollAcciaioEsistente.N + Tensione_ArmatureEsistenti(i) * Area_ArmatureEsistenti(i)
                SollAcciaioEsistente.MX = SollAcciaioEsistente.MX + Tensione_ArmatureEsistenti(i) * Area_ArmatureEsistenti(i) * YGR_ArmatureEsistenti(i)
                SollAcciaioEsistente.MY = SollAcciaioEsistente.MY + Tensione_ArmatureEsistenti(i) * Area_ArmatureEsistenti(i) * XGR_ArmatureEsistenti(i)
            Next i
        End If

        'Andamento delle Deformazioni nell'Armatura Integrativa
        'Sommare Sollecitazione trasportata dall'Origine degli assi al Baricentro della Sezione
        '------------------------------------------------------------------
        SollAcciaioIntegrativo.N = 0.0
        SollAcciaioIntegrativo.MX = 0.0
        SollAcciaioIntegrativo.MY = 0.0
        If NumeroArmatureIntegrative > 0 Then
            For i = 1 To NumeroArmatureIntegrative
                ' Added bars are summed the same way into their own resultant, kept apart from the
                ' existing steel.
                SollAcciaioIntegrativo.N = SollAcciaioIntegrativo.N + Tensione_ArmatureIntegrative(i) * Area_ArmatureIntegrative(i)
                SollAcciaioIntegrativo.MX = SollAcciaioIntegrativo.MX + Tensione_ArmatureIntegrative(i) * Area_ArmatureIntegrative(i) * YGR_ArmatureIntegrative(i)
                SollAcciaioIntegrativo.MY = SollAcciaioIntegrativo.MY + Tensione_ArmatureIntegrative(i) * Area_ArmatureIntegrative(i) * XGR_ArmatureIntegrative(i)
            Next i
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the section in a frame rotated counterclockwise by Angolo degrees: contours, bars,
    ''' rotated extents, a new grid, masks, area, centroid and centroid-relative offsets, and
    ''' finally DefinisciDeformazioniLimite. Calcola_Sollecitazione reads only arrays written here,
    ''' so this routine must run for each angle before that one.
    ''' </summary>
    Public Sub RuotaSezione(ByVal Angolo As Double) 'Routine che calcola geometria sezione data la rotazione assunta dal piano di rotazione
        Dim i, j As Integer 'variabili di conteggio
        ' The angle is rounded to four decimals in radians: 90 degrees becomes 1.5708, whose
        ' cosine is about -3.7e-6, small enough to vanish after the two-decimal rounding of
        ' coordinates.
        TetaRadianti = Math.Round(Math.PI * Angolo / 180, 4)
        ' The rotated grid reuses the unrotated division counts.
        NxR = Nx 'Calcola il numero di rettangoli per X del rotato
        NyR = Ny 'Calcola il numero di rettangoli per Y del rotato

        'Calcolo delle nuove coordinate del contorno vertici del contorno
        For i = 0 To NumeroVertici
            ' Standard rotation about the origin: x' = x cos - y sin and y' = x sin + y cos. For
            ' example, at 90 degrees the point (10, 0) maps to (0, 10) after rounding.
            X0R(i) = Math.Round(X0(i) * Math.Cos(TetaRadianti) - Y0(i) * Math.Sin(TetaRadianti), 2)
            Y0R(i) = Math.Round(X0(i) * Math.Sin(TetaRadianti) + Y0(i) * Math.Cos(TetaRadianti), 2)
        Next

        'Calcolo delle nuove coordinate del contorno del poligono della sezione
        For i = 0 To NumeroVertici
            ' The main contour is rotated to two decimals. InPoly tests against these coordinates,
            ' and the rotated extents are read from them.
            XR(i) = Math.Round(X(i) * Math.Cos(TetaRadianti) - Y(i) * Math.Sin(TetaRadianti), 2)
            YR(i) = Math.Round(X(i) * Math.Sin(TetaRadianti) + Y(i) * Math.Cos(TetaRadianti), 2)
        Next

        'Calcolo delle nuove coordinate del contorno del poligono dei degradi della sezione
        For i = 0 To NumeroVertici_DEG
            ' The _DEG contour is rotated by the same angle, so InPoly_DEG stays aligned with
            ' InPoly.
            XR_DEG(i) = Math.Round(X_DEG(i) * Math.Cos(TetaRadianti) - Y_DEG(i) * Math.Sin(TetaRadianti), 2)
            YR_DEG(i) = Math.Round(X_DEG(i) * Math.Sin(TetaRadianti) + Y_DEG(i) * Math.Cos(TetaRadianti), 2)
        Next

        'Calcolo delle nuove coordinate delle armature Esistenti
        For i = 1 To NumeroArmatureEsistenti
            ' Bar positions are rounded to one decimal, which is coarser than the two decimals
            ' used for contours.
            XR_ArmatureEsistenti(i) = Math.Round(X_ArmatureEsistenti(i) * Math.Cos(TetaRadianti) - Y_ArmatureEsistenti(i) * Math.Sin(TetaRadianti), 1)
            YR_ArmatureEsistenti(i) = Math.Round(X_ArmatureEsistenti(i) * Math.Sin(TetaRadianti) + Y_ArmatureEsistenti(i) * Math.Cos(TetaRadianti), 1)
        Next

        'Calcolo delle nuove coordinate delle armature Integrative
        For i = 1 To NumeroArmatureIntegrative
            XR_ArmatureIntegrative(i) = Math.Round(X_ArmatureIntegrative(i) * Math.Cos(TetaRadianti) - Y_ArmatureIntegrative(i) * Math.Sin(TetaRadianti), 1)
            YR_ArmatureIntegrative(i) = Math.Round(X_ArmatureIntegrative(i) * Math.Sin(TetaRadianti) + Y_ArmatureIntegrative(i) * Math.Cos(TetaRadianti), 1)
        Next

        'Calcolo di XminR
        XminR = XR(0)
        ' The rotated extents scan indices 0 to NumeroVertici, like the unrotated routines.
        For i = 1 To NumeroVertici
            If XR(i) < XminR Then XminR = XR(i)
        Next

        'Calcolo di XmaxR
        XmaxR = XR(0)
        For i = 1 To NumeroVertici
            If XR(i) > XmaxR Then XmaxR = XR(i)
        Next
        'Calcolo di YminR
        YminR = YR(0)
        For i = 1 To NumeroVertici
            If YR(i) < YminR Then YminR = YR(i)
        Next
        'Calcolo di YmaxR
        YmaxR = YR(0)
        For i = 1 To NumeroVertici
            If YR(i) > YmaxR Then YmaxR = YR(i)
        Next

        'Routine che calcola le coordinate minime e massime delle Armature Esistenti ed Integrative ruotate
        If NumeroArmatureEsistenti > 0 Then
            ' Same bar-extent rules as Calcola_Ymin_Armature, applied to rotated bar Y values.
            ' These extents feed Ymin_limite and Ymax_limite in DefinisciDeformazioniLimite.
            YminR_Armature = YR_ArmatureEsistenti(1)
            For i = 2 To NumeroArmatureEsistenti
                If YR_ArmatureEsistenti(i) < YminR_Armature Then YminR_Armature = YR_ArmatureEsistenti(i)
            Next
            If NumeroArmatureIntegrative > 0 Then
                For i = 1 To NumeroArmatureIntegrative
                    If YR_ArmatureIntegrative(i) < YminR_Armature Then YminR_Armature = YR_ArmatureIntegrative(i)
                Next
            End If
        End If
        If NumeroArmatureEsistenti = 0 Then
            YminR_Armature = Ymin
            If NumeroArmatureIntegrative > 0 Then
                YminR_Armature = YR_ArmatureIntegrative(1)
                For i = 2 To NumeroArmatureIntegrative
                    If YR_ArmatureIntegrative(i) < YminR_Armature Then YminR_Armature = YR_ArmatureIntegrative(i)
                Next
            Else
                ' With no bars at all, the rotated bar extent falls back to the rotated section's
                ' YminR.
                YminR_Armature = YminR
            End If
        End If
        If NumeroArmatureEsistenti > 0 Then
            YmaxR_Armature = YR_ArmatureEsistenti(1)
            For i = 2 To NumeroArmatureEsistenti
                If YR_ArmatureEsistenti(i) > YmaxR_Armature Then YmaxR_Armature = YR_ArmatureEsistenti(i)
            Next
            If NumeroArmatureIntegrative > 0 Then
                For i = 1 To NumeroArmatureIntegrative
                    If YR_ArmatureIntegrative(i) > YmaxR_Armature Then YmaxR_Armature = YR_ArmatureIntegrative(i)
                Next
            End If
        End If
        If NumeroArmatureEsistenti = 0 Then
            YmaxR_Armature = YmaxR
            If NumeroArmatureIntegrative > 0 Then
                YmaxR_Armature = YR_ArmatureIntegrative(1)
                For i = 2 To NumeroArmatureIntegrative
                    If YR_ArmatureIntegrative(i) > YmaxR_Armature Then YmaxR_Armature = YR_ArmatureIntegrative(i)
                Next
            Else
                YmaxR_Armature = YmaxR
            End If
        End If

        ' Rotated bounding box. AltezzaR is also the upper bound of the default strain-limit
        ' range.
        BaseR = XmaxR - XminR
        AltezzaR = YmaxR - YminR

        ' The rotated element size is rounded to four decimals, finer than the unrotated grid, and
        ' AelR is their unrounded product. For example, BaseR 30 and NxR 7 give XelR 4.2857.
        XelR = Math.Round(BaseR / NxR, 4)   'dimensione variabile in X dell'elemento che compone la sezione nella configurazione ruotata
        YelR = Math.Round(AltezzaR / NyR, 4) 'dimensione variabile in Y dell'elemento che compone la sezione nella configurazione ruotata
        AelR = XelR * YelR  'Area dell'elemento che compone la sezione nella configurazione ruotata

        'Calcolo le coordinate dei vertici degli elementi che compongono la sezione nella configurazione ruotata
        '----------------------------------------------------------------------------------------------------------
        For j = 1 To NyR
            For i = 1 To NxR
                ' Centres are rounded to two decimals after placement, so a centre can move up to
                ' 0.005 from its exact grid position.
                XiR(i, j) = Math.Round(XminR + XelR / 2 + (i - 1) * XelR, 2)
                YiR(i, j) = Math.Round(YminR + YelR / 2 + (j - 1) * YelR, 2)
            Next i
        Next j

        'Calcolo se gli elementi sono interni o esterni alla sezione
        '-------------------------------------------------------------------------------------
        For j = 1 To NyR
            For i = 1 To NxR
                ' The rotated centres are tested against the rotated contour, so both sides of the
                ' test are in the same frame.
                PienoVuotoR(i, j) = InPoly(XiR(i, j), YiR(i, j))
            Next
        Next j

        'CALCOLO GLI ELEMENTI INTERNI DEL RINFORZO 
        '------------------------------------------------------------------------------------------
        For j = 1 To NyR
            For i = 1 To NxR
                ' Product cells in the rotated frame are those inside the outer contour and
                ' outside the _DEG contour.
                If (InPoly(XiR(i, j), YiR(i, j)) = 1 And InPoly_DEG(XiR(i, j), YiR(i, j)) = 0) Then
                    PienoVuoto_RINF_R(i, j) = 1
                Else
                    PienoVuoto_RINF_R(i, j) = 0
                End If
            Next
        Next j

        'Yimin
        YPmin_R = YiR(NxR, NyR)
        ' Crossed seeds again. With no product element, YPmin_R stays above YPmax_R, and
        ' DefinisciDeformazioniLimite uses that crossed range if the product governs.
        YPmax_R = YiR(1, 1)
        For j = 1 To NyR
            For i = 1 To NxR
                If PienoVuoto_RINF_R(i, j) = 1 Then
                    If YiR(i, j) < YPmin_R Then YPmin_R = YiR(i, j)
                    If YiR(i, j) > YPmax_R Then YPmax_R = YiR(i, j)
                End If
            Next i
        Next j

        'CALCOLO PIENOVUOTO DEGLI ELEMENTI DI CLS  
        'el Pieno Vuoto è 1 se hanno un pezzo di rettangolo 0 se non ne hanno
        '_____________________________________________________________________________________
        For j = 1 To NyR
            For i = 1 To NxR
                ' The concrete mask is again a difference of 0/1 masks and is never negative, for
                ' the same reason as in the unrotated pass.
                PienoVuoto_CLS_R(i, j) = PienoVuotoR(i, j) - PienoVuoto_RINF_R(i, j)
            Next i
        Next j

        'CALCOLARE Yclsmin e Yclsmax
        YClsmin_R = YiR(NxR, NyR)
        YClsmax_R = YiR(1, 1)
        For j = 1 To NyR
            For i = 1 To NxR
                If PienoVuoto_CLS_R(i, j) = 1 Then
                    If YiR(i, j) < YClsmin_R Then YClsmin_R = YiR(i, j)
                    If YiR(i, j) > YClsmax_R Then YClsmax_R = YiR(i, j)
                End If
            Next i
        Next j

        'CALCOLO DELL'AREA DELLA SEZIONE sola calcestruzzo sezzione originale ciò ce rimeane dopo aver tolto il rinforzo 
        ' In cls_orig vanno a risulati delle formule al posto di CLS_2 quelle delel prodotto rinforzo a CLS_1
        ' se riprisntato 0 ci sarà solo il cls originale
        '_____________________________________________________________________________________________________
        AreaR = 0
        ' The rotated area counts concrete and product cells together. It can differ from Area
        ' because the grid size and the rounding differ.
        For j = 1 To NyR
            For i = 1 To NxR
                AreaR = AreaR + (AelR * PienoVuotoR(i, j))
            Next i
        Next j

        'DETERMINAZIONE delle coordinate del baricentro dell'ESISTENTE solo Calcestruzzo intermedia prodotto rinforzo + cls_orign
        'dall'inizio alla fine delle sollecitazioni 
        '_____________________________________________________________________________________
        XGR = 0
        For j = 1 To NyR
            For i = 1 To NxR
                XGR = XGR + (AelR * PienoVuotoR(i, j) * XiR(i, j))
            Next i
        Next j
        ' Centroid of all inside cells in the rotated frame, rounded to two decimals; a zero AreaR
        ' yields NaN. This point is the origin of the strain plane in Calcola_Sollecitazione.
        XGR = Math.Round(XGR / AreaR, 2)

        YGR = 0
        For j = 1 To NyR
            For i = 1 To NxR
                YGR = YGR + (AelR * PienoVuotoR(i, j) * YiR(i, j))
            Next i
        Next j
        YGR = Math.Round(YGR / AreaR, 2)

        'Calcolo delle coordinate dei vertici XiR(i,j),YiR(i,j)  rettangoli rispetto al centro della CLS
        For j = 1 To NyR
            For i = 1 To NxR
                ' Offsets from the rotated centroid are the lever arms for MX and MY.
                XiGR(i, j) = XiR(i, j) - XGR
                YiGR(i, j) = YiR(i, j) - YGR
            Next i
        Next j

        'Calcolo le coordinate delle armature esistenti riferite al BARICENTRo secondo esistente solo calcestruzzo 
        '_____________________________________________________________________________________
        For i = 1 To NumeroArmatureEsistenti
            ' Bars get the same origin, so steel and concrete moments are summed about one point.
            XGR_ArmatureEsistenti(i) = XR_ArmatureEsistenti(i) - XGR
            YGR_ArmatureEsistenti(i) = YR_ArmatureEsistenti(i) - YGR
        Next i

        'Calcolo le coordinate delle armature integrative riferite al baricentro esitente solo calcestruzzo
        '_____________________________________________________________________________________
        For i = 1 To NumeroArmatureIntegrative
            XGR_ArmatureIntegrative(i) = XR_ArmatureIntegrative(i) - XGR
            YGR_ArmatureIntegrative(i) = YR_ArmatureIntegrative(i) - YGR
        Next i

        'Routine che definisce i campi di variazione (limite superiore ed inferiore) delle deformazioni
        DefinisciDeformazioniLimite()
        '_____________________________________________________________________________________
    End Sub


    ' Funzione che verifica se il vertice XT,YT, del rettangolo elementare, ottenuto sezzionando il contorno originale
    'Restituisce valore se True se il vertice appartiene al poligono False se non vi appartiene, in realtà può essere significativo anche 
    'per le coordinate del contorno non sezionato
    Public Function InPoly_ORIG(ByVal xt As Double, ByVal yt As Double)
        ' Crossing-number point-in-polygon test against X0R/Y0R. A horizontal ray to the right of
        ' (xt, yt) is counted against each edge, and an odd count means inside. The result is the
        ' Integer 0 or 1; the function declares no type, so callers receive it as Object.
        Dim c As Integer
        Dim i, j As Integer
        'Verificare se il contorno è sezionato
        c = 0
        ' j trails i, so the first pair is (0, NumeroVertici-1), which closes the polygon from the
        ' last used vertex back to vertex 0. Index NumeroVertici itself is not read.
        j = NumeroVertici - 1

        For i = 0 To NumeroVertici - 1
            ' The half-open test lower <= yt < upper counts a vertex lying on the ray for only one
            ' of its two edges, so a ray through a vertex is not counted twice. And does not
            ' short-circuit, so a horizontal edge still evaluates the division, giving Infinity or
            ' NaN with Doubles; the first clause is False there, so c is unchanged.
            If (((Y0R(i) <= yt And yt < Y0R(j)) Or (Y0R(j) <= yt And yt < Y0R(i))) And (xt - X0R(i) < (X0R(j) - X0R(i)) * (yt - Y0R(i)) / (Y0R(j) - Y0R(i)))) Then
                c = c Xor 1
            End If
            j = i
        Next
        InPoly_ORIG = c
    End Function

    ''' <summary>
    ''' Same crossing test, against the rotated main contour XR/YR. Example with XR/YR = (0,0),
    ''' (10,0), (10,10), (0,10) and NumeroVertici 4: for (5, 5) only the edge from (10,0) to (10,10)
    ''' counts, since 5 - 10 &lt; 0, so the result is 1. For (15, 5) no edge qualifies and the
    ''' result is 0.
    ''' </summary>
    Public Function InPoly(ByVal xt As Double, ByVal yt As Double)
        Dim c As Integer
        Dim i, j As Integer
        'Verificare se il contorno è sezionato
        c = 0
        j = NumeroVertici - 1

        For i = 0 To NumeroVertici - 1
            If (((YR(i) <= yt And yt < YR(j)) Or (YR(j) <= yt And yt < YR(i))) And (xt - XR(i) < (XR(j) - XR(i)) * (yt - YR(i)) / (YR(j) - YR(i)))) Then
                c = c Xor 1
            End If
            j = i
        Next
        InPoly = c
    End Function

    'Function utilizzata per la verifica dei degradi dei contorni 
    Public Function InPoly_DEG(ByVal xt As Double, ByVal yt As Double)
        ' Crossing test against the rotated _DEG contour with its own vertex count. A result of 1
        ' takes a cell out of the product mask and leaves it to the concrete mask. With
        ' NumeroVertici_DEG 0 the loop does not run, every point reads as outside, and every
        ' inside cell becomes product.
        Dim c As Integer
        Dim i, j As Integer
        'Verificare se il contorno è sezionato
        c = 0
        j = NumeroVertici_DEG - 1

        For i = 0 To NumeroVertici_DEG - 1
            If (((YR_DEG(i) <= yt And yt < YR_DEG(j)) Or (YR_DEG(j) <= yt And yt < YR_DEG(i))) And (xt - XR_DEG(i) < (XR_DEG(j) - XR_DEG(i)) * (yt - YR_DEG(i)) / (YR_DEG(j) - YR_DEG(i)))) Then
                c = c Xor 1
            End If
            j = i
        Next
        InPoly_DEG = c
    End Function


    ''' <summary>
    ''' Copies material inputs, shape parameters, bars, and degradation and restoration depths from
    ''' another section, writing field by field into this instance's material objects rather than
    ''' assigning the source's objects. The polygon vertices, grid counts and Ripristinata flag stay
    ''' as they are on this instance, and no geometry is recomputed here.
    ''' </summary>
    Public Sub InizializzaCome(ByVal SezioneOriginale As Sezione)
        Dim i As Integer

        'Calcestruzzo
        Me.Calcestruzzo.fck = SezioneOriginale.Calcestruzzo.fck
        Me.Calcestruzzo.E = SezioneOriginale.Calcestruzzo.E
        Me.Calcestruzzo.fcm = SezioneOriginale.Calcestruzzo.fcm
        Me.Calcestruzzo.Alfa = SezioneOriginale.Calcestruzzo.Alfa
        Me.Calcestruzzo.GammaC = SezioneOriginale.Calcestruzzo.GammaC
        Me.Calcestruzzo.GammaT = SezioneOriginale.Calcestruzzo.GammaT
        Me.Calcestruzzo.LivelloConoscenza = SezioneOriginale.Calcestruzzo.LivelloConoscenza
        Me.Calcestruzzo.FC = SezioneOriginale.Calcestruzzo.FC
        Me.Calcestruzzo.ec2 = SezioneOriginale.Calcestruzzo.ec2
        Me.Calcestruzzo.ecU = SezioneOriginale.Calcestruzzo.ecU
        Me.Calcestruzzo.etU = SezioneOriginale.Calcestruzzo.etU
        Me.Calcestruzzo.ftk = SezioneOriginale.Calcestruzzo.ftk
        Me.Calcestruzzo.ftd = SezioneOriginale.Calcestruzzo.ftd
        Me.Calcestruzzo.Utilizzo_Alfa = SezioneOriginale.Calcestruzzo.Utilizzo_Alfa
        Me.Calcestruzzo.Utilizzo_GammaC = SezioneOriginale.Calcestruzzo.Utilizzo_GammaC
        Me.Calcestruzzo.Utilizzo_GammaT = SezioneOriginale.Calcestruzzo.Utilizzo_GammaT
        Me.Calcestruzzo.EscludiTrazione = SezioneOriginale.Calcestruzzo.EscludiTrazione
        Me.Calcestruzzo.Utilizzo_FC = SezioneOriginale.Calcestruzzo.Utilizzo_FC
        ' These calls come after every concrete input has been copied, so they run on the source's
        ' values.
        Me.Calcestruzzo.Calcola_fcd()
        Me.Calcestruzzo.Calcola_ftd()

        'Armature Esistenti
        Me.AcciaioEsistente.Sigla = SezioneOriginale.AcciaioEsistente.Sigla
        Me.AcciaioEsistente.fym = SezioneOriginale.AcciaioEsistente.fym
        Me.AcciaioEsistente.UtilizzoGammaS = SezioneOriginale.AcciaioEsistente.UtilizzoGammaS
        Me.AcciaioEsistente.UtilizzoFC = SezioneOriginale.AcciaioEsistente.UtilizzoFC
        Me.AcciaioEsistente.LivelloConoscenza = SezioneOriginale.AcciaioEsistente.LivelloConoscenza
        Me.AcciaioEsistente.FC = SezioneOriginale.AcciaioEsistente.FC
        Me.AcciaioEsistente.fyk = SezioneOriginale.AcciaioEsistente.fyk
        Me.AcciaioEsistente.GammaS = SezioneOriginale.AcciaioEsistente.GammaS
        Me.AcciaioEsistente.E = SezioneOriginale.AcciaioEsistente.E

        Me.AcciaioEsistente.Calcola_fyd()
        Me.AcciaioEsistente.Calcola_eyd()
        ' eu is copied after the derived-value calls; DefinisciDeformazioniLimite later compares
        ' the tension limit against it.
        Me.AcciaioEsistente.eu = SezioneOriginale.AcciaioEsistente.eu

        'Armature Integrative
        Me.AcciaioIntegrativo.Sigla = SezioneOriginale.AcciaioIntegrativo.Sigla
        Me.AcciaioIntegrativo.fym = SezioneOriginale.AcciaioIntegrativo.fym
        Me.AcciaioIntegrativo.UtilizzoGammaS = SezioneOriginale.AcciaioIntegrativo.UtilizzoGammaS
        Me.AcciaioIntegrativo.UtilizzoFC = SezioneOriginale.AcciaioIntegrativo.UtilizzoFC
        Me.AcciaioIntegrativo.LivelloConoscenza = SezioneOriginale.AcciaioIntegrativo.LivelloConoscenza
        Me.AcciaioIntegrativo.FC = SezioneOriginale.AcciaioIntegrativo.FC
        Me.AcciaioIntegrativo.fyk = SezioneOriginale.AcciaioIntegrativo.fyk
        Me.AcciaioIntegrativo.GammaS = SezioneOriginale.AcciaioIntegrativo.GammaS
        Me.AcciaioIntegrativo.E = SezioneOriginale.AcciaioIntegrativo.E

        Me.AcciaioIntegrativo.Calcola_fyd()
        Me.AcciaioIntegrativo.Calcola_eyd()
        Me.AcciaioIntegrativo.eu = SezioneOriginale.AcciaioIntegrativo.eu

        'Prodotto Ripristino

        Me.ProdottoRipristino.Nome = SezioneOriginale.ProdottoRipristino.Nome
        Me.ProdottoRipristino.fck = SezioneOriginale.ProdottoRipristino.fck
        Me.ProdottoRipristino.fcm = SezioneOriginale.ProdottoRipristino.fcm
        Me.ProdottoRipristino.E = SezioneOriginale.ProdottoRipristino.E
        Me.ProdottoRipristino.Alfa = SezioneOriginale.ProdottoRipristino.Alfa
        Me.ProdottoRipristino.GammaC = SezioneOriginale.ProdottoRipristino.GammaC
        Me.ProdottoRipristino.GammaT = SezioneOriginale.ProdottoRipristino.GammaT
        Me.ProdottoRipristino.LivelloConoscenza = SezioneOriginale.ProdottoRipristino.LivelloConoscenza
        Me.ProdottoRipristino.FC = SezioneOriginale.ProdottoRipristino.FC
        Me.ProdottoRipristino.ec2 = SezioneOriginale.ProdottoRipristino.ec2
        Me.ProdottoRipristino.ecU = SezioneOriginale.ProdottoRipristino.ecU
        Me.ProdottoRipristino.etU = SezioneOriginale.ProdottoRipristino.etU
        Me.ProdottoRipristino.ftk = SezioneOriginale.ProdottoRipristino.ftk
        Me.ProdottoRipristino.ftd = SezioneOriginale.ProdottoRipristino.ftd
        Me.ProdottoRipristino.Utilizzo_Alfa = SezioneOriginale.ProdottoRipristino.Utilizzo_Alfa
        Me.ProdottoRipristino.Utilizzo_GammaC = SezioneOriginale.ProdottoRipristino.Utilizzo_GammaC
        Me.ProdottoRipristino.Utilizzo_GammaT = SezioneOriginale.ProdottoRipristino.Utilizzo_GammaT
        Me.ProdottoRipristino.EscludiTrazione = SezioneOriginale.ProdottoRipristino.EscludiTrazione
        Me.ProdottoRipristino.Utilizzo_FC = SezioneOriginale.ProdottoRipristino.Utilizzo_FC
        Me.ProdottoRipristino.Calcola_fcd()
        Me.ProdottoRipristino.Calcola_ftd()

        'Tipo
        Me.Tipo = SezioneOriginale.Tipo

        'Dati Geometrici
        Me.B1 = SezioneOriginale.B1
        Me.B2 = SezioneOriginale.B2
        Me.B3 = SezioneOriginale.B3
        Me.H1 = SezioneOriginale.H1
        Me.H2 = SezioneOriginale.H2
        Me.H3 = SezioneOriginale.H3
        Me.Diametro1 = SezioneOriginale.Diametro1
        Me.Diametro2 = SezioneOriginale.Diametro2
        Me.NumeroVerticiCirconferenza = SezioneOriginale.NumeroVerticiCirconferenza

        'Armature
        If SezioneOriginale.NumeroArmatureEsistenti > 0 Then
            ' Bar data are copied only up to the source's count, and entries beyond it keep what
            ' this instance already held; the count is set after the copy. Rotated positions,
            ' strains and stresses are not copied; they come from the next geometry pass.
            For i = 1 To SezioneOriginale.NumeroArmatureEsistenti
                Me.X_ArmatureEsistenti(i) = SezioneOriginale.X_ArmatureEsistenti(i)
                Me.Y_ArmatureEsistenti(i) = SezioneOriginale.Y_ArmatureEsistenti(i)
                Me.Diametro_ArmatureEsistenti(i) = SezioneOriginale.Diametro_ArmatureEsistenti(i)
                Me.Area_ArmatureEsistenti(i) = SezioneOriginale.Area_ArmatureEsistenti(i)
                Me.DiametroDegradato_ArmatureEsistenti(i) = SezioneOriginale.DiametroDegradato_ArmatureEsistenti(i)
            Next i
            Me.NumeroArmatureEsistenti = SezioneOriginale.NumeroArmatureEsistenti
        Else
            ' With no source bars, slots 1 to ModuloPrincipale.NumeroMassimoArmatureEsistenti are
            ' zeroed. That bound must not exceed the maximum passed to this instance's
            ' constructor.
            For i = 1 To ModuloPrincipale.NumeroMassimoArmatureEsistenti
                Me.X_ArmatureEsistenti(i) = 0.0
                Me.Y_ArmatureEsistenti(i) = 0.0
                Me.Diametro_ArmatureEsistenti(i) = 0.0
                Me.Area_ArmatureEsistenti(i) = 0.0
                Me.DiametroDegradato_ArmatureEsistenti(i) = 0.0
            Next i
            Me.NumeroArmatureEsistenti = 0
        End If

        'Degrado
        Me.Degrado1 = SezioneOriginale.Degrado1
        Me.Degrado2 = SezioneOriginale.Degrado2
        Me.Degrado3 = SezioneOriginale.Degrado3
        Me.Degrado4 = SezioneOriginale.Degrado4
        Me.Degrado5 = SezioneOriginale.Degrado5
        Me.Degrado6 = SezioneOriginale.Degrado6
        Me.Degrado7 = SezioneOriginale.Degrado7
        Me.Degrado8 = SezioneOriginale.Degrado8

        'Ripristino
        Me.Ripristino1 = SezioneOriginale.Ripristino1
        Me.Ripristino2 = SezioneOriginale.Ripristino2
        Me.Ripristino3 = SezioneOriginale.Ripristino3
        Me.Ripristino4 = SezioneOriginale.Ripristino4
        Me.Ripristino5 = SezioneOriginale.Ripristino5
        Me.Ripristino6 = SezioneOriginale.Ripristino6
        Me.Ripristino7 = SezioneOriginale.Ripristino7
        Me.Ripristino8 = SezioneOriginale.Ripristino8

        'Armature Integrative
        If SezioneOriginale.NumeroArmatureIntegrative > 0 Then
            ' Added bars follow the same copy-then-count pattern, without a reduced diameter.
            For i = 1 To SezioneOriginale.NumeroArmatureIntegrative
                Me.X_ArmatureIntegrative(i) = SezioneOriginale.X_ArmatureIntegrative(i)
                Me.Y_ArmatureIntegrative(i) = SezioneOriginale.Y_ArmatureIntegrative(i)
                Me.Diametro_ArmatureIntegrative(i) = SezioneOriginale.Diametro_ArmatureIntegrative(i)
                Me.Area_ArmatureIntegrative(i) = SezioneOriginale.Area_ArmatureIntegrative(i)
            Next i
            Me.NumeroArmatureIntegrative = SezioneOriginale.NumeroArmatureIntegrative
        Else
            For i = 1 To ModuloPrincipale.NumeroMassimoArmatureIntegrative
                Me.X_ArmatureIntegrative(i) = 0.0
                Me.Y_ArmatureIntegrative(i) = 0.0
                Me.Diametro_ArmatureIntegrative(i) = 0.0
                Me.Area_ArmatureIntegrative(i) = 0.0
            Next i
            Me.NumeroArmatureIntegrative = 0
        End If

    End Sub


End Class
