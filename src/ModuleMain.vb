''' <summary>
''' The program's shared data: the wind-model settings of each division, edited by FormDivision.
''' </summary>
Module ModuleMain
    Public Structure Division
        Public volMetresCubed As String
        Public areaMetresSquared As String
        Public dampingCoeff As String
        Public pressureDrop As String
        Public flowRateDiv As String
    End Structure
    ''' <summary>The number of divisions.</summary>
    Public nbr_of_manuals As Integer = 5
    ''' <summary>One entry per division: Pedal 0, Great 1, Swell 2, Positive 3, Choir 4.</summary>
    Public manual(4) As Division
End Module
