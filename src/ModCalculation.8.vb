Imports System.Data.OleDb
Partial Module ModCalculation

    ''' <summary>
    ''' Parse the CD4 fraction and check that it is not greater than one
    ''' </summary>
    Function CD4FractionBase(ByRef txt As TextBox) As Boolean
        'Anonymous error handler
        On Error GoTo L0
        'Prepare to split
        Dim Fraction() As String = Split(txt.Text, "/")
        'Get the digit
        CD4Base200 = Fraction(0)
        ' Text without a slash has no second part, so this raises and jumps to L0, leaving only
        ' the numerator assigned.
        CD4Base = Fraction(1)

        ' Equal parts pass, so a fraction of exactly one is accepted.
        If CD4Base200 > CD4Base Then
            MsgBox("The numerator must be less or equal to denominator", MsgBoxStyle.Critical, "Improper Baseline CD4 Fraction")
            Return False
        Else
            Return True
        End If
' Any error while reading the parts ends here with a message and False.
L0:
        CD4FractionBase = False
        MsgBox("Enter a valid Baseline CD4 fraction", MsgBoxStyle.Critical, "Not a fraction")
    End Function

    ''' <summary>
    ''' Parse the CD4 fraction and check that it is not greater than one
    ''' </summary>
    Function CD4FractionFollowup(ByRef txt As TextBox) As Boolean
        'Anonymous error handler
        On Error GoTo L0
        'Prepare to split
        Dim Fraction() As String = Split(txt.Text, "/")
        'Get the digit
        CD4Followup200 = Fraction(0)
        ' As for the baseline, text without a slash jumps to L0.
        CD4Followup = Fraction(1)

        If CD4Followup200 > CD4Followup Then
            MsgBox("The numerator must be less or equal to denominator", MsgBoxStyle.Critical, "Improper Follow up CD4 Fraction")
            Return False
        Else
            Return True
        End If
L0:
        CD4FractionFollowup = False
        MsgBox("Enter a valid Follow up CD4 fraction", MsgBoxStyle.Critical, "Not a fraction")
    End Function

End Module
