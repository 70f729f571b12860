' Drives a real Form1 through its controls, as a user would.
Public Class Form1Tests

    ''' <summary>
    ''' Looks the name up among the form's own top-level controls and casts it to T, so a control of
    ''' another type fails the cast here rather than later.
    ''' </summary>
    Private Shared Function Control(Of T As Control)(form As Form, name As String) As T
        Return CType(form.Controls(name), T)
    End Function

    Private Shared Function OutLines(form As Form) As String()
        ' Splits on CR and LF separately and drops empty entries, so CRLF endings and blank lines
        ' never appear as items and assertions compare only non-empty lines.
        Return form.Controls("out_tbx").Text.Split({vbCr(0), vbLf(0)}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    ''' <summary>
    ''' Each call builds and shows a fresh form, then fills the input, picks the output kind and
    ''' sets the checkbox before clicking Generate, so no state from another test leaks in; names
    ''' drives the Start_Start_cbx box.
    ''' </summary>
    Private Shared Function Generate(input As String, radio As String, Optional names As Boolean = False) As String()
        Using form As New VB.NET_CONDITIONER.Form1()
            form.Show()
            form.Controls("input_tbx").Text = input
            Control(Of RadioButton)(form, radio).Checked = True
            Control(Of CheckBox)(form, "Start_Start_cbx").Checked = names
            Control(Of Button)(form, "gen_btn").PerformClick()
            Return OutLines(form)
        End Using
    End Function

    <Fact>
    Public Sub GenerateCase()
        ' With the box clear, each Case takes the value after the separator and returns the name,
        ' so "Alpha=1" gives Case 1 then Return "Alpha"; checked, Case uses the name itself.
        Assert.Equal({"Select Case PUT_PARAMETER_HERE", "Case 1", "Return ""Alpha""", "Case 2", "Return ""Beta""", "End Select"},
                     Generate("Alpha=1" & vbLf & "Beta=2", "case_radio"))
        Assert.Equal({"Select Case PUT_PARAMETER_HERE", "Case Alpha", "Return ""Alpha""", "End Select"},
                     Generate("Alpha=1", "case_radio", True))
    End Sub

    <Fact>
    Public Sub GenerateStruct()
        ' Constants hold the value as a string, or the name once the box is checked.
        Assert.Equal({"Private Structure PUT_NAME_HERE", "Const Alpha As String = ""1""", "Const Beta As String = ""2""", "End Structure"},
                     Generate("Alpha=1" & vbLf & "Beta=2", "struct_radio"))
        Assert.Equal({"Private Structure PUT_NAME_HERE", "Const Alpha As String = ""Alpha""", "End Structure"},
                     Generate("Alpha=1", "struct_radio", True))
    End Sub

    <Fact>
    Public Sub GenerateEnum()
        Assert.Equal({"Public Enum PUT_NAME_HERE", "Alpha = 1", "Beta = 2", "End Enum"},
                     Generate("Alpha=1" & vbLf & "Beta=2", "enum_radio"))
    End Sub

    <Fact>
    Public Sub GenerateIf()
        ' The first pair opens the If, later pairs become ElseIf, and a commented Else branch
        ' closes the chain.
        Assert.Equal({"If Alpha = ""1""", "ElseIf Beta = ""2""", "Else", "'If anything else", "End If"},
                     Generate("Alpha=1" & vbLf & "Beta=2", "if_radio"))
    End Sub

    <Fact>
    Public Sub ChoiceOfOutputRelabelsTheButton()
        Using form As New VB.NET_CONDITIONER.Form1()
            form.Show()
            Dim button = Control(Of Button)(form, "gen_btn")
            ' The default label matches Case, the kind selected when the form opens; the loop ends
            ' on case so the label is shown to follow each change back.
            Assert.Equal("Generate Case", button.Text)
            For Each kind In {"struct", "enum", "if", "case"}
                Control(Of RadioButton)(form, kind & "_radio").Checked = True
                Assert.Equal("Generate " & form.Controls(kind & "_radio").Text, button.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheInBox()
        Using form As New VB.NET_CONDITIONER.Form1()
            form.Show()
            form.Controls("input_tbx").Text = "Alpha=1"
            Control(Of Button)(form, "clr_btn").PerformClick()
            Assert.Equal("", form.Controls("input_tbx").Text)
        End Using
    End Sub

    ''' <summary>
    ''' Covers empty input, an empty separator and a separator absent from the input; each must
    ''' leave the output box untouched.
    ''' </summary>
    <Theory>
    <InlineData("", "=")>
    <InlineData("Alpha=1", "")>
    <InlineData("Alpha=1", ":")>
    Public Sub InvalidInputLeavesOutAsItWas(input As String, separator As String)
        Using form As New VB.NET_CONDITIONER.Form1()
            form.Show()
            form.Controls("input_tbx").Text = input
            form.Controls("splt_tbx").Text = separator
            form.Controls("out_tbx").Text = "kept"
            Control(Of Button)(form, "gen_btn").PerformClick()
            Assert.Equal("kept", form.Controls("out_tbx").Text)
        End Using
    End Sub

    <Fact>
    Public Sub SecondRunReplacesTheFirstAndSkipsLinesWithoutSeparator()
        Using form As New VB.NET_CONDITIONER.Form1()
            form.Show()
            Control(Of RadioButton)(form, "enum_radio").Checked = True
            form.Controls("input_tbx").Text = "Alpha=1"
            Control(Of Button)(form, "gen_btn").PerformClick()
            ' The second click must replace the earlier enum rather than append to it, and the
            ' line lacking "=" is dropped.
            form.Controls("input_tbx").Text = "Beta=2" & vbLf & "no separator"
            Control(Of Button)(form, "gen_btn").PerformClick()
            Assert.Equal({"Public Enum PUT_NAME_HERE", "Beta = 2", "End Enum"}, OutLines(form))
        End Using
    End Sub

    <Fact>
    Public Sub ProductVersionGivesTitleVersion()
        Dim version = Diagnostics.FileVersionInfo.GetVersionInfo(GetType(VB.NET_CONDITIONER.Form1).Assembly.Location).ProductVersion
        Assert.Equal("1.0.0.0", version)
        Assert.Equal("1.0", version.Remove(3, 4))
    End Sub
End Class
