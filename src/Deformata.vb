''' <summary>
''' Holds three separate Double values, EpsilonG, ChiX and ChiY, each read and written through a
''' property over its own private field, with no checks, derived values or links between them; all
''' start at 0.
''' </summary>
Public Class Deformata

    Private Int_EpsilonG As Double
    Private Int_ChiY As Double
    Private Int_ChiX As Double

    Public Property EpsilonG() As Double
        Get
            Return Int_EpsilonG
        End Get
        Set(ByVal value As Double)
            Int_EpsilonG = value
        End Set
    End Property

    Public Property ChiX() As Double
        Get
            Return Int_ChiX
        End Get
        Set(ByVal value As Double)
            Int_ChiX = value
        End Set
    End Property

    Public Property ChiY() As Double
        Get
            Return Int_ChiY
        End Get
        Set(ByVal value As Double)
            Int_ChiY = value
        End Set
    End Property

End Class
