''' <summary>
''' Axial force and the two moments of a load or of a section's response: N, MX, MY in N and N mm
''' inside Sezione, in kN and kNm for the design loads.
''' </summary>
Public Class Sollecitazione
    Public Property N As Double
    Public Property MX As Double
    Public Property MY As Double

    Public Sub New()
    End Sub
End Class
