''' <summary>
''' The dosing part of the patient's profile.
''' </summary>
Public Class Setup2

    ''' <summary>
    ''' A meal dose is grams of carbs times Top / Bottom units.
    ''' </summary>
    Public Class BolusFormula
        Public Top As Integer
        Public Bottom As Integer
    End Class

    Public Class LevelInfo
    End Class

    Public Class Responses
    End Class

End Class
