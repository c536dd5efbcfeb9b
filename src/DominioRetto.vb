''' <summary>
''' Keeps a table of rows in four parallel arrays, where each row is the Curvatura, EpsilonG, N and
''' M values at one index. It also holds scalar Nmin, Nmax, Mmin and Mmax bounds and an Elementi
''' counter. Callers fill the rows and set the bounds themselves, and nothing here computes or
''' checks them.
''' </summary>
Public Class DominioRetto

    ''' <summary>
    ''' Set to 0 by the constructor and changed only through Elementi, so it never follows the array
    ''' size or the number of rows filled.
    ''' </summary>
    Private Int_Elementi As Integer
    Private Int_Curvatura() As Double
    Private Int_EpsilonG() As Double
    Private Int_N() As Double
    Private Int_M() As Double
    Private Int_Nmin As Double
    Private Int_Nmax As Double
    Private Int_Mmin As Double
    Private Int_Mmax As Double

    Public Property Elementi() As Integer
        Get
            Return Int_Elementi
        End Get
        Set(ByVal value As Integer)
            Int_Elementi = value
        End Set
    End Property

    ''' <summary>
    ''' Default property, so for an instance d, d(3) reads or writes Int_Curvatura(3), and an index
    ''' outside 0 to NumeroElementi throws IndexOutOfRangeException.
    ''' </summary>
    Default Public Property Curvatura(ByVal index As Integer) As Double
        Get
            Return Int_Curvatura(index)
        End Get
        Set(ByVal value As Double)
            Int_Curvatura(index) = value
        End Set
    End Property

    Public Property EpsilonG(ByVal index As Integer) As Double
        Get
            Return Int_EpsilonG(index)
        End Get
        Set(ByVal value As Double)
            Int_EpsilonG(index) = value
        End Set
    End Property

    Public Property N(ByVal index As Integer) As Double
        Get
            Return Int_N(index)
        End Get
        Set(ByVal value As Double)
            Int_N(index) = value
        End Set
    End Property

    Public Property M(ByVal index As Integer) As Double
        Get
            Return Int_M(index)
        End Get
        Set(ByVal value As Double)
            Int_M(index) = value
        End Set
    End Property

    Public Property Nmin() As Double
        Get
            Return Int_Nmin
        End Get
        Set(ByVal value As Double)
            Int_Nmin = value
        End Set
    End Property

    Public Property Nmax() As Double
        Get
            Return Int_Nmax
        End Get
        Set(ByVal value As Double)
            Int_Nmax = value
        End Set
    End Property

    Public Property Mmin() As Double
        Get
            Return Int_Mmin
        End Get
        Set(ByVal value As Double)
            Int_Mmin = value
        End Set
    End Property

    Public Property Mmax() As Double
        Get
            Return Int_Mmax
        End Get
        Set(ByVal value As Double)
            Int_Mmax = value
        End Set
    End Property

    Public Sub New(ByVal NumeroElementi As Integer)

        ' ReDim takes an upper bound, so each array gets NumeroElementi + 1 slots: NumeroElementi
        ' = 10 allows indices 0 to 10, each starting at 0.0.
        ReDim Int_Curvatura(NumeroElementi)
        ReDim Int_EpsilonG(NumeroElementi)
        ReDim Int_N(NumeroElementi)
        ReDim Int_M(NumeroElementi)

        Elementi = 0
        Nmin = 0
        Nmax = 0
        Mmin = 0
        Mmax = 0

    End Sub

End Class
