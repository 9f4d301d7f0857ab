<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The assembly attribute above turns off parallel test runs, so these tests, which show live forms
''' and read Application.OpenForms, never run alongside one another.
''' </summary>
Public Class FormTests

    ''' <summary>
    ''' One theory case per form type; each needs a public parameterless constructor for
    ''' Activator.CreateInstance below.
    ''' </summary>
    Public Shared ReadOnly Property Forms As TheoryData(Of Type)
        Get
            Return New TheoryData(Of Type) From {GetType(App.AboutForm), GetType(App.AnimatedPictureForm), GetType(App.AvatarPickerForm),
                GetType(App.DetailsForm), GetType(App.EntryForm), GetType(App.MainForm), GetType(App.PromptForm), GetType(App.MainWindow)}
        End Get
    End Property

    <Theory, MemberData(NameOf(Forms))>
    Public Sub EveryDeclaredControlIsMadeAndPlaced(ByVal formType As Type)
        Using form = DirectCast(Activator.CreateInstance(formType), Form)
            ' Showing the form runs its load handlers before any field is inspected.
            form.Show()
            For Each field In formType.GetFields(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
                ' Only fields marked with AccessedThroughPropertyAttribute, as WithEvents fields
                ' are, get checked.
                If Not field.IsDefined(GetType(AccessedThroughPropertyAttribute), False) Then Continue For
                ' A field is kept if its type is in the System.Windows.Forms namespace or derives
                ' from Control, so menu items, timers and custom panels all pass.
                If field.FieldType.Namespace <> GetType(Control).Namespace AndAlso Not GetType(Control).IsAssignableFrom(field.FieldType) Then Continue For
                Dim value = field.GetValue(form)
                Assert.True(value IsNot Nothing, field.Name & " is Nothing")
                ' ToolStrip items are not controls, so placement is shown by a non-null Owner
                ' strip.
                If TypeOf value Is ToolStripItem Then
                    Assert.True(DirectCast(value, ToolStripItem).Owner IsNot Nothing, field.Name & " has no owner")
                ElseIf TypeOf value Is Control AndAlso Not TypeOf value Is ToolStripDropDown Then
                    Assert.True(DirectCast(value, Control).FindForm() Is form, field.Name & " is not in the form")
                End If
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Each button click must leave the matching DialogResult on its form; the details close button
    ''' must instead dispose it, as Close does to a shown modeless form.
    ''' </summary>
    <Fact>
    Public Sub ButtonsSetTheDialogResultOrClose()
        Using avatar As New App.AvatarPickerForm(), prompt As New App.PromptForm(), entry As New App.EntryForm(), details As New App.DetailsForm()
            avatar.Show() : prompt.Show() : entry.Show() : details.Show()
            avatar.OkButton.PerformClick()
            Assert.Equal(DialogResult.OK, avatar.DialogResult)
            avatar.CancelButton.PerformClick()
            Assert.Equal(DialogResult.Cancel, avatar.DialogResult)
            prompt.ConfirmButton.PerformClick()
            Assert.Equal(DialogResult.OK, prompt.DialogResult)
            prompt.CancelButton.PerformClick()
            Assert.Equal(DialogResult.Cancel, prompt.DialogResult)
            entry.OkButton.PerformClick()
            Assert.Equal(DialogResult.OK, entry.DialogResult)
            details.CloseButton.PerformClick()
            Assert.True(details.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub HelpAboutOpensAboutFormAndExitClosesMainForm()
        Using main As New App.MainForm(), timer As New Timer() With {.Interval = 200}
            main.Show()
            Dim owner As Form = Nothing
            ' About must open modally: PerformClick returns only after it closes, while this tick,
            ' firing inside its message loop, records its Owner and closes it; otherwise owner
            ' stays Nothing.
            AddHandler timer.Tick, Sub()
                                       Dim about = Application.OpenForms.OfType(Of App.AboutForm)().FirstOrDefault()
                                       If about IsNot Nothing Then timer.Stop() : owner = about.Owner : about.Close()
                                   End Sub
            timer.Start()
            main.AboutMenuItem.PerformClick()
            Assert.Same(main, owner)
            ' Exit must close the shown MainForm, which disposes it.
            main.ExitMenuItem.PerformClick()
            Assert.True(main.IsDisposed)
        End Using
    End Sub

End Class
