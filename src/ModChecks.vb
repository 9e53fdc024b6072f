' Runs the data-driven validation rules stored in the tblChecks table of Dataset_Facilities
' against numbers typed into a form's text boxes, and filters keystrokes to digit keys. Each rule
' row for a program names two groups of text boxes joined by plus signs, a comparison operator, a
' message and an author. The sums of the two groups are compared, and the first rule that fails
' shows its message and ends the run. Checks reads one panel, while Checks1 reads two panels with
' the same rules.
Imports System.Data.OleDb
Module ModChecks
    ''' <summary>
    ''' Returns True when a rule fails, after showing that rule's message, and False when every rule
    ''' passes or the program has no rules. Single quotes in Program are doubled so the name can sit
    ''' inside the quoted filter text.
    ''' </summary>
    Function Checks(ByVal Program As String, ByVal tablelayout1 As TableLayoutPanel) As Boolean
        'Particular program
        Dim MyRow() As DataRow = Dataset_Facilities.Tables("tblChecks").Select("Program='" & Replace(Program, "'", "''") & "'")
        ' A rule whose operator is not one of the five handled values is skipped and leaves the
        ' result as it was.
        Checks = False
        'Through each line item
        For Each Row As DataRow In MyRow
            'Reset the sum
            Dim Sum1 As Integer = 0
            Dim Sum2 As Integer = 0
            'Parse out the individual fields, removing spaces and cutting them using the plus sign delimiter
            Dim Items1() As String = Trim(Row.Item("Field1")).Split("+")
            Dim Items2() As String = Trim(Row.Item("Field2")).Split("+")
            'Comparison operator
            Dim Comparison As Object = Row.Item("Comparison")
            'Error Message
            Dim ErrorMessage As String = "Check No " & Row.Item("CheckNo") & ": " & Trim(Row.Item("ErrorMessage"))
            'Author
            Dim Program1 As String = Row.Item("Author")
            'Get the sum of items in part 1 if they are not empty fields
            For Each Element As String In Items1
                ' Only the first text box with the matching name is used, and a name with no
                ' matching text box adds nothing to the sum.
                For Each objctrl As Control In tablelayout1.Controls
                    If TypeOf objctrl Is TextBox AndAlso objctrl.Name = Element Then
                        ' Val reads the leading number in the text, so a blank box counts as 0.
                        ' The running total is stored back into an Integer, so a fractional value
                        ' is rounded.
                        Sum1 = Sum1 + Val(objctrl.Text)
                        Exit For
                    End If
                Next
            Next
            'Get the sum in part 2
            For Each Element As String In Items2
                For Each objctrl As Control In tablelayout1.Controls
                    If TypeOf objctrl Is TextBox AndAlso objctrl.Name = Element Then
                        Sum2 = Sum2 + Val(objctrl.Text)
                        Exit For
                    End If
                Next
            Next
            ' For example, with Field1 "A+B", Field2 "C" and operator ">=", the values A=3, B=4
            ' and C=9 give 7 >= 9. That is false, so the rule fails.
            If Comparison = "=" Then
                If Sum1 = Sum2 Then
                    Checks = False
                Else
                    Checks = True
                    MsgBox(ErrorMessage, MsgBoxStyle.Critical, Program1)
                    ' This Exit For leaves the loop over rules, so only the first failing rule's
                    ' message is shown.
                    Exit For
                End If
            ElseIf Comparison = ">=" Then
                If Sum1 >= Sum2 Then
                    Checks = False
                Else
                    Checks = True
                    MsgBox(ErrorMessage, MsgBoxStyle.Critical, Program1)
                    Exit For
                End If
            ElseIf Comparison = "<=" Then
                If Sum1 <= Sum2 Then
                    Checks = False
                Else
                    Checks = True
                    MsgBox(ErrorMessage, MsgBoxStyle.Critical, Program1)
                    Exit For
                End If
            ElseIf Comparison = "<" Then
                If Sum1 < Sum2 Then
                    Checks = False
                Else
                    Checks = True
                    MsgBox(ErrorMessage, MsgBoxStyle.Critical, Program1)
                    Exit For
                End If
            ElseIf Comparison = ">" Then
                If Sum1 > Sum2 Then
                    Checks = False
                Else
                    Checks = True
                    MsgBox(ErrorMessage, MsgBoxStyle.Critical, Program1)
                    Exit For
                End If
            End If
        Next

    End Function

    ''' <summary>
    ''' Works the same way as Checks, but it looks up each named text box in both panels.
    ''' </summary>
    Function Checks1(ByVal Program As String, ByVal tablelayout1 As TableLayoutPanel, ByVal tablelayout2 As TableLayoutPanel) As Boolean
        'Particular program
        Dim MyRow() As DataRow = Dataset_Facilities.Tables("tblChecks").Select("Program='" & Replace(Program, "'", "''") & "'")
        Checks1 = False
        'Through each line item
        For Each Row As DataRow In MyRow
            'Reset the sum
            Dim Sum1 As Integer = 0
            Dim Sum2 As Integer = 0
            'Parse out the individual fields, removing spaces and cutting them using the plus sign delimiter
            Dim Items1() As String = Trim(Row.Item("Field1")).Split("+")
            Dim Items2() As String = Trim(Row.Item("Field2")).Split("+")
            'Comparison operator
            Dim Comparison As Object = Row.Item("Comparison")
            'Error Message
            Dim ErrorMessage As String = "Check No " & Row.Item("CheckNo") & ": " & Trim(Row.Item("ErrorMessage"))
            'Author
            Dim Program1 As String = Row.Item("Author")
            'Get the sum of items in part 1 if they are not empty fields
            For Each Element As String In Items1
                For Each objctrl As Control In tablelayout1.Controls
                    If TypeOf objctrl Is TextBox AndAlso objctrl.Name = Element Then
                        Sum1 = Sum1 + Val(objctrl.Text)
                        Exit For
                    End If
                Next
                ' Both panels are searched for every name. If the same name exists in each panel,
                ' both values are added, so A=2 in one panel and A=5 in the other give 7.
                For Each objctrl As Control In tablelayout2.Controls
                    If TypeOf objctrl Is TextBox AndAlso objctrl.Name = Element Then
                        Sum1 = Sum1 + Val(objctrl.Text)
                        Exit For
                    End If
                Next
            Next
            'Get the sum in part 2
            For Each Element As String In Items2
                For Each objctrl As Control In tablelayout1.Controls
                    If TypeOf objctrl Is TextBox AndAlso objctrl.Name = Element Then
                        Sum2 = Sum2 + Val(objctrl.Text)
                        Exit For
                    End If
                Next
                For Each objctrl As Control In tablelayout2.Controls
                    If TypeOf objctrl Is TextBox AndAlso objctrl.Name = Element Then
                        Sum2 = Sum2 + Val(objctrl.Text)
                        Exit For
                    End If
                Next
            Next
            If Comparison = "=" Then
                If Sum1 = Sum2 Then
                    Checks1 = False
                Else
                    Checks1 = True
                    MsgBox(ErrorMessage, MsgBoxStyle.Critical, Program1)
                    Exit For
                End If
            ElseIf Comparison = ">=" Then
                If Sum1 >= Sum2 Then
                    Checks1 = False
                Else
                    Checks1 = True
                    MsgBox(ErrorMessage, MsgBoxStyle.Critical, Program1)
                    Exit For
                End If
            ElseIf Comparison = "<=" Then
                If Sum1 <= Sum2 Then
                    Checks1 = False
                Else
                    Checks1 = True
                    MsgBox(ErrorMessage, MsgBoxStyle.Critical, Program1)
                    Exit For
                End If
            ElseIf Comparison = "<" Then
                If Sum1 < Sum2 Then
                    Checks1 = False
                Else
                    Checks1 = True
                    MsgBox(ErrorMessage, MsgBoxStyle.Critical, Program1)
                    Exit For
                End If
            ElseIf Comparison = ">" Then
                If Sum1 > Sum2 Then
                    Checks1 = False
                Else
                    Checks1 = True
                    MsgBox(ErrorMessage, MsgBoxStyle.Critical, Program1)
                    Exit For
                End If
            End If
        Next
    End Function

    ''' <summary>
    ''' Returns False for character codes 48 to 57 and for code 8, and True for any other code.
    ''' KCode is text, so it is converted to a number before each comparison.
    ''' </summary>
    Function TrapKey(ByVal KCode As String) As Boolean
        If (KCode >= 48 And KCode <= 57) Or KCode = 8 Then
            TrapKey = False
        Else
            TrapKey = True
        End If
    End Function

    ''' <summary>
    ''' Works like TrapKey, but it lets through only codes 48 and 49 and code 8.
    ''' </summary>
    Function TrapKey0And1(ByVal KCode As String) As Boolean
        If (KCode >= 48 And KCode <= 49) Or KCode = 8 Then
            TrapKey0And1 = False
        Else
            TrapKey0And1 = True
        End If
    End Function

End Module
