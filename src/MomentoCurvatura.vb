Public Class MomentoCurvatura
    'Classe che viene utilizzata per il calcolo del Diagramma M-k secondo la normativa italiana :
    'In questa classe troviamo le seguenti dichiarazioni :
    'Elementi -> una variabile Integer inizializzata a 0,esprime il numero di elementi progressivi
    'EpsilonG -> colonna delle deformazioni dovute alle curvature
    'NProg    -> numero di elementi che voglio discretizzare i diagrammi,suddividendoli cosi in più parti
    'Sarà il disegnatore ad occuparsi di valutare il punto di minore MK e di ultimo MK
    Private Int_Elementi As Integer         'Dedico una variabile Integer private per ogni proprietà che userò
    Private Int_NProg As Integer            'che mi servirà come parametro di funzionamento della classe.
    Private Int_EpsilonG() As Double        'Ogni variabile avrà inoltre le rispettive proprietà Get per renderle
    Private Int_Curvatura() As Double       'pubbliche o scambiarle con altri frame
    Private Int_EpsilonINF() As Double
    Private Int_EpsilonSUP() As Double
    Private Int_N() As Double
    Private Int_M() As Double

    ''' <summary>
    ''' Elementi is a plain counter kept apart from the array size, so changing it never resizes the
    ''' arrays.
    ''' </summary>
    Public Property Elementi As Integer
        Get
            Return Int_Elementi
        End Get
        Set(value As Integer)
            Int_Elementi = value
        End Set
    End Property

    ''' <summary>
    ''' The constructor does not set NProg, so it stays 0 until assigned.
    ''' </summary>
    Public Property NProg As Integer
        Get
            Return Int_NProg
        End Get
        Set(value As Integer)
            Int_NProg = value
        End Set
    End Property

    ''' <summary>
    ''' Being Default, obj(i) reads or writes EpsilonG(i). Here and in the other indexed properties,
    ''' an index outside 0 to NumeroElementi throws IndexOutOfRangeException.
    ''' </summary>
    Default Public Property EpsilonG(index As Integer) As Double
        Get
            Return Int_EpsilonG(index)
        End Get
        Set(value As Double)
            Int_EpsilonG(index) = value
        End Set
    End Property

    Public Property Curvatura(index As Integer) As Double
        Get
            Return Int_Curvatura(index)
        End Get
        Set(value As Double)
            Int_Curvatura(index) = value
        End Set
    End Property

    Public Property EpsilonINF(index As Integer) As Double
        Get
            Return Int_EpsilonINF(index)
        End Get
        Set(value As Double)
            Int_EpsilonINF(index) = value
        End Set
    End Property

    Public Property EpsilonSUP(index As Integer) As Double
        Get
            Return Int_EpsilonSUP(index)
        End Get
        Set(value As Double)
            Int_EpsilonSUP(index) = value
        End Set
    End Property

    Public Property N(index As Integer) As Double
        Get
            Return Int_N(index)
        End Get
        Set(value As Double)
            Int_N(index) = value
        End Set
    End Property

    Public Property M(index As Integer) As Double
        Get
            Return Int_M(index)
        End Get
        Set(value As Double)
            Int_M(index) = value
        End Set
    End Property

    Public Sub New(ByVal NumeroElementi As Integer)     'Definizione del costruttore di classe,creo un oggetto
        ' ReDim takes an upper bound, not a length, so each array holds NumeroElementi + 1 values
        ' with indices 0 to NumeroElementi; for example New(10) gives 11 steps. All six arrays get
        ' the same bound, so one index points to the same step in every column.
        ReDim Int_EpsilonG(NumeroElementi)              'contemporaneamente alla sua creazione,avendo cura di
        ReDim Int_Curvatura(NumeroElementi)             'reinizializzare le variabili e specificarne le dimensioni,relative
        ReDim Int_EpsilonSUP(NumeroElementi)            'alla quantità di elementi che vado a trattare.Gli attribuisco
        ReDim Int_EpsilonINF(NumeroElementi)            'il nome di New,senza il nome della classe,per istruire
        ReDim Int_N(NumeroElementi)                     'il programma di quale sia il costruttore predefinito.
        ReDim Int_M(NumeroElementi)

        Me.Elementi = 0            'Pongo inizialmente tutto a zero
    End Sub
End Class
