<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Opens the wizard as Sub Main does and answers the modal boxes it shows.</summary>
Module FormHarness

    ''' <summary>The default.ini that the form's Load reads, beside the program.</summary>
    Friend ReadOnly defaultIni As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "default.ini")

    ''' <summary>Creates and shows the form, which runs its Load.</summary>
    Function OpenForm() As EasyZ8TC.Procedura_guidata
        Dim f As New EasyZ8TC.Procedura_guidata()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>The page TabControl1 shows.</summary>
    Function Page(f As EasyZ8TC.Procedura_guidata) As TabPage
        Return f.TabControl1.TabPages(0)
    End Function

    ''' <summary>Clicks Next n times.</summary>
    Sub NextPages(f As EasyZ8TC.Procedura_guidata, n As Integer)
        For i As Integer = 1 To n
            f.btnAvanti.PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' Runs act while a timer on this thread answers each modal box that opens: answer (or Close) is
    ''' applied to it, after its texts are noted. Mono draws a message box's text itself, so the
    ''' box's string fields are read too. Returns one entry of texts per box.
    ''' </summary>
    Function WithBoxes(act As Action, Optional answer As Action(Of Form) = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(b) b.Modal).ToList()
                    t.Stop()
                    seen.Add(TextsOf(box))
                    If answer Is Nothing Then box.Close() Else answer(box)
                    t.Start()
                Next
            End Sub
        t.Start()
        Try
            act()
        Finally
            t.Dispose()
        End Try
        Return seen
    End Function

    Private Function TextsOf(box As Form) As String
        Dim texts As New List(Of String) From {box.Text}
        Dim ty As Type = box.GetType()
        While ty IsNot GetType(Form)
            For Each fi In ty.GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.DeclaredOnly)
                If fi.FieldType Is GetType(String) Then texts.Add(CStr(fi.GetValue(box)))
            Next
            ty = ty.BaseType
        End While
        Return String.Join(vbLf, texts)
    End Function

End Module
