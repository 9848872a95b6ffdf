' Tests of the App part: the main window's controls and the program's start.
<TestFixture>
Public Class AppTests

    <Test>
    Public Sub StructureDesignFormHoldsEveryDeclaredControlInItsContainers()
        Using f As New StructureDesignForm()
            ' Collects every control-typed, non-indexed property declared on the form itself,
            ' public or not; VB implements WithEvents variables as properties, so the designer's
            ' controls show up here.
            Dim declared = GetType(StructureDesignForm).GetProperties(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.DeclaredOnly).
                Where(Function(p) GetType(Control).IsAssignableFrom(p.PropertyType) AndAlso p.GetIndexParameters().Length = 0).ToList()
            ' The lower bound keeps a reflection filter that matches nothing from letting the loop
            ' below pass with no checks.
            Assert.That(declared.Count, [Is].GreaterThan(100))
            Dim controls = declared.ToDictionary(Function(p) p.Name, Function(p) CType(p.GetValue(f), Control))
            For Each pair In controls
                Dim c = pair.Value
                Assert.That(c, [Is].Not.Null, pair.Key)
                ' A context menu has no parent, so it passes only if some declared control uses it
                ' as its ContextMenuStrip.
                If TypeOf c Is ContextMenuStrip Then
                    Assert.That(controls.Values.Any(Function(o) o.ContextMenuStrip Is c), pair.Key)
                    Continue For
                End If
                ' Walks up the Parent chain; a control missing from every container's Controls
                ' collection would stop at itself or at another root instead of the form.
                Dim top = c
                While top.Parent IsNot Nothing
                    top = top.Parent
                End While
                Assert.That(top, [Is].SameAs(f), pair.Key)
            Next
            ' With searchAllChildren set to True, Find searches nested containers; Single fails if
            ' a name is missing or occurs twice.
            Dim named = Function(name As String) f.Controls.Find(name, True).Single()
            ' Checks both which tab pages exist and their order.
            Assert.That(CType(named("LatTabs"), TabControl).TabPages.Cast(Of TabPage)().Select(Function(t) t.Name),
                        [Is].EqualTo({"MatTab", "GeomTab", "ArmTab", "LoadTab", "IrrigTab", "RisTab", "IrrigRisTab"}))
            Assert.That(named("TabControl1").Parent, [Is].SameAs(named("IrrigTab")))
            For Each b In {"NewFileButton", "OpenSectsFileButton", "SaveSectsButton", "MatButton", "GeomButton", "RebarButton", "LoadsButton", "IrrigButton", "InfoButton"}
                Assert.That(named(b).Parent, [Is].SameAs(named("CommandBar")), b)
            Next
        End Using
    End Sub

    <Test>
    Public Sub ProgramStartShowsStructureDesignFormAsMainForm()
        Dim mainForm As Form = Nothing
        Dim wasVisible As Boolean
        Dim failure As Exception = Nothing
        ' Runs the program on its own thread, since the application framework's Run blocks until
        ' the main form closes.
        Dim runner As New Threading.Thread(
            Sub()
                Try
                    Dim appType = GetType(StructureDesignForm).Assembly.GetType("My.MyApplication", True)
                    Dim app = CType(Activator.CreateInstance(appType, True), Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase)
                    AddHandler Application.Idle,
                        Sub(s, e)
                            If mainForm Is Nothing AndAlso app.OpenForms.Count > 0 AndAlso app.OpenForms(0).Visible Then
                                mainForm = app.OpenForms(0)
                                wasVisible = True
                                mainForm.Close()
                            End If
                        End Sub
                    app.Run(New String() {})
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        ' Windows Forms needs a single-threaded apartment on the thread that owns the forms.
        runner.SetApartmentState(Threading.ApartmentState.STA)
        runner.Start()
        ' Join with a timeout fails the test instead of hanging it if the form never appears or
        ' never closes.
        Assert.That(runner.Join(TimeSpan.FromSeconds(60)), [Is].True, "the program did not close")
        ' An exception inside the thread is stored and asserted here, since it would not reach the
        ' test otherwise.
        Assert.That(failure, [Is].Null)
        Assert.That(mainForm, [Is].InstanceOf(Of StructureDesignForm)())
        Assert.That(wasVisible, [Is].True)
    End Sub

End Class
