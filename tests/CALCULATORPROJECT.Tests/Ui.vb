Imports CALCULATOR_PROJECT.My

' Message boxes and the forms' default instances are shared through Application.OpenForms, so
' the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the real forms as a user does. Each test runs on its own STA thread: My.Forms keeps one
''' set of default instances per thread, so every test starts with fresh windows.
''' </summary>
Friend Module Ui

    Public ReadOnly Property Forms As MyProject.MyForms
        Get
            Return MyProject.Forms
        End Get
    End Property

    Public Sub Run(test As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Threading.Thread(
            Sub()
                Try
                    test()
                Catch ex As Exception
                    failure = ex
                Finally
                    For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        form.Dispose()
                    Next
                End Try
            End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Clicks the form's buttons with these names, in order.</summary>
    Public Sub Press(form As Form, ParamArray names As String())
        For Each name In names
            CType(form.Controls.Find(name, True).Single(), Button).PerformClick()
        Next
    End Sub

    ''' <summary>Clicks the menu item with this name, wherever it sits in the form's menu.</summary>
    Public Sub Menu(form As Form, name As String)
        Item(form.Controls.OfType(Of MenuStrip)().Single().Items, name).PerformClick()
    End Sub

    ' Mono's Items.Find does not look into drop-down menus, so the search is done here.
    Private Function Item(items As ToolStripItemCollection, name As String) As ToolStripItem
        For Each entry As ToolStripMenuItem In items
            Dim found = If(entry.Name = name, entry, Item(entry.DropDownItems, name))
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    Public Function Display(form As Form) As String
        Return form.Controls.Find("txtinput", True).Single().Text
    End Function

    ''' <summary>
    ''' Runs the job and returns the text of each message box it shows, closing every box as it
    ''' opens. Under Mono a message box is a form whose text sits in the field msgbox_text.
    ''' </summary>
    Public Function Messages(job As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                    texts.Add(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                    box.Close()
                Next
            End Sub
        timer.Start()
        Try
            job()
        Finally
            timer.Dispose()
        End Try
        Return texts
    End Function
End Module
