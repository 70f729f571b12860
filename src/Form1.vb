''' <summary>
''' Turns lines of delimited name/value pairs into Visual Basic source text for a Select Case, a
''' Structure of constants, an Enum or an If/ElseIf chain, and shows it in the output box. The
''' generate click validates the input, resets shared state and calls the builder for the checked
''' radio button. Each builder first calls ProcessInputToLists to fill the paired nameList and
''' hashList, then writes its template with a StringBuilder. The checkbox, copied into
''' useNameAsValue, makes every builder emit the name where the value would go. The radio handlers
''' only relabel the generate button.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Line-count threshold above which generation asks for confirmation instead of refusing
    ''' outright.
    ''' </summary>
    Private Const MAX_LENGTH As Integer = 500000

    Private useNameAsValue As Boolean = False
    ''' <summary>
    ''' Filled in step with hashList, so index i in both lists always comes from the same input
    ''' line.
    ''' </summary>
    Private nameList As New List(Of String)
    Private hashList As New List(Of String)

    Private Sub gen_btn_Click(sender As Object, e As EventArgs) Handles gen_btn.Click
        'Validation
        If (input_tbx.Text <> "" AndAlso splt_tbx.Text <> "") AndAlso (input_tbx.Text.Contains(splt_tbx.Text)) Then
        Else
            Return
        End If

        If input_tbx.Lines.Count > MAX_LENGTH Then
            ' Answering No cancels the run; Yes goes on with the full input.
            If (MsgBox("Your input text list is greater than " & MAX_LENGTH & vbNewLine & "You can try to continue, but it may take a while, are you sure?",
                       MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, "Max Length Reached [LINES: " & input_tbx.Lines.Count.ToString & "]") = MsgBoxResult.No) Then
                Return
            End If
        End If

        ' The lists and output are cleared on every run, so repeated clicks don't append to
        ' earlier results.
        useNameAsValue = Start_Start_cbx.Checked
        out_tbx.Clear()
        nameList.Clear()
        hashList.Clear()

        ' If no radio button is checked, nothing is built and the output stays empty.
        If case_radio.Checked Then
            BuildCase()
        ElseIf struct_radio.Checked Then
            BuildStruct()
        ElseIf enum_radio.Checked Then
            BuildEnum()
        ElseIf if_radio.Checked Then
            BuildIf()
        End If

    End Sub

    Private Sub ProcessInputToLists()
        Dim split As String = splt_tbx.Text

        For Each line As String In input_tbx.Lines
            ' Only the first two pieces are used, so anything after a second separator is dropped;
            ' for example, 'A;1;x' split on ';' gives name A and value 1.
            Dim parts As String() = line.Split(split)
            ' Lines without the separator, including blank lines, are skipped rather than raising
            ' an error.
            If parts.Length < 2 Then Continue For

            nameList.Add(parts(0))
            hashList.Add(parts(1))
        Next
    End Sub

    Private Sub BuildCase()
        Try
            ProcessInputToLists()

            Dim build As New Text.StringBuilder
            build.AppendLine("Select Case PUT_PARAMETER_HERE")
            For i As Integer = 0 To nameList.Count - 1
                If useNameAsValue Then
                    'Case TestValue
                    '    Return "TestValue"
                    build.AppendLine("Case " & nameList(i) & vbNewLine &
                                    "Return " & ControlChars.Quote & nameList(i) & ControlChars.Quote)
                Else
                    'Case 9069
                    '    Return "TestValue"
                    build.AppendLine("Case " & hashList(i) & vbNewLine &
                                    "Return " & ControlChars.Quote & nameList(i) & ControlChars.Quote)
                End If
            Next
            build.AppendLine("End Select")
            out_tbx.Text = build.ToString
        Catch ex As Exception
            ' Any exception is only shown to the user, and the output box stays as the click
            ' handler cleared it.
            MsgBox(ex.Message, , "Error")
        End Try
    End Sub

    Private Sub BuildStruct()
        Try
            ProcessInputToLists()

            Dim build As New Text.StringBuilder
            build.AppendLine("Private Structure PUT_NAME_HERE")
            For i As Integer = 0 To nameList.Count - 1


                If useNameAsValue Then
                    'Const TestValue As String = "TestValue"
                    build.AppendLine("Const " & nameList(i) & " As String = " & ControlChars.Quote & nameList(i) & ControlChars.Quote)
                Else
                    'Const TestValue As String = "9069"
                    build.AppendLine("Const " & nameList(i) & " As String = " & ControlChars.Quote & hashList(i) & ControlChars.Quote)
                End If


            Next
            build.AppendLine("End Structure")
            out_tbx.Text = build.ToString
        Catch ex As Exception
            MsgBox(ex.Message, , "Error")
        End Try
    End Sub

    Private Sub BuildEnum()
        Try
            ProcessInputToLists()

            Dim build As New Text.StringBuilder
            build.AppendLine("Public Enum PUT_NAME_HERE")
            For i As Integer = 0 To nameList.Count - 1


                If useNameAsValue Then
                    'TestValue = TestValue
                    build.AppendLine(nameList(i) & " = " & nameList(i))
                Else
                    'TestValue = 9069
                    build.AppendLine(nameList(i) & " = " & hashList(i))
                End If


            Next
            build.AppendLine("End Enum")
            out_tbx.Text = build.ToString
        Catch ex As Exception
            MsgBox(ex.Message, , "Error")
        End Try
    End Sub

    Private Sub BuildIf()
        Try
            ProcessInputToLists()

            Dim build As New Text.StringBuilder

            Dim elsePart = "Else"
            ' Append is used instead of AppendLine, so the trailing 'Else' joins the next 'If' to
            ' form 'ElseIf'. For the pairs a;1 and b;2 the text becomes 'If a = "1"', 'ElseIf b =
            ' "2"', and then the closing Else block.
            For i As Integer = 0 To nameList.Count - 1
                ' The last entry gets no Else, because the closing Else and End If are appended
                ' after the loop.
                If i = nameList.Count - 1 Then
                    elsePart = ""
                End If

                If useNameAsValue Then
                    'If TestValue = "TestValue"
                    'ElseIf TestValue = "TestValue" (filler)
                    'Else (filler)
                    'End If
                    build.Append("If " & nameList(i) & " = " & ControlChars.Quote & nameList(i) & ControlChars.Quote & vbNewLine &
                                    elsePart)
                Else
                    'If TestValue = "9069"
                    'ElseIf TestValue = "9069" (filler)
                    'Else (filler)
                    'End If
                    build.Append("If " & nameList(i) & " = " & ControlChars.Quote & hashList(i) & ControlChars.Quote & vbNewLine &
                                   elsePart)
                End If


            Next
            ' Always emits a final Else branch holding only a comment line, so the generated chain
            ' has a catch-all for the user to fill in.
            build.AppendLine("Else")
            build.AppendLine("'If anything else")
            build.AppendLine("End If")
            out_tbx.Text = build.ToString
        Catch ex As Exception
            MsgBox(ex.Message, , "Error")
        End Try
    End Sub

    Private Sub clr_btn_Click(sender As Object, e As EventArgs) Handles clr_btn.Click
        ' Clears only the input; the output and separator are kept.
        input_tbx.Clear()
    End Sub

    Private Sub case_radio_CheckedChanged(sender As Object, e As EventArgs) Handles case_radio.CheckedChanged
        ' Each radio handler sets the button label from its own caption.
        gen_btn.Text = "Generate " & case_radio.Text
    End Sub

    Private Sub struct_radio_CheckedChanged(sender As Object, e As EventArgs) Handles struct_radio.CheckedChanged
        gen_btn.Text = "Generate " & struct_radio.Text
    End Sub

    Private Sub enum_radio_CheckedChanged(sender As Object, e As EventArgs) Handles enum_radio.CheckedChanged
        gen_btn.Text = "Generate " & enum_radio.Text
    End Sub

    Private Sub if_radio_CheckedChanged(sender As Object, e As EventArgs) Handles if_radio.CheckedChanged
        gen_btn.Text = "Generate " & if_radio.Text
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Sets the button label to match the Select Case option at startup.
        gen_btn.Text = "Generate " & case_radio.Text
        ' Keeps the first three characters of the product version by removing the four after them,
        ' which needs a version string of at least seven characters.
        Text &= " v" & Application.ProductVersion.Remove(3, 4) & " By JDoe/SampleDev"
    End Sub
End Class
