<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Reaches the program's windows as it joins them, through its My.Forms default instances, and
''' closes them after each test.
''' </summary>
Public MustInherit Class FormsTest
    Implements IDisposable

    Friend ReadOnly Property Forms As The_Mass_Balance_Calculator.My.MyProject.MyForms
        Get
            Return The_Mass_Balance_Calculator.My.MyProject.Forms
        End Get
    End Property

    ' The main window, shown, since PerformClick acts only on a shown form.
    Friend Function ShownMain() As frmMassCalculator
        Forms.frmMassCalculator.Show()
        Return Forms.frmMassCalculator
    End Function

    ' The flowsheet window, opened by the main window's button.
    Friend Function ShownFlowsheet() As frmFluxograma
        ShownMain().btnFluxograma.PerformClick()
        Return Forms.frmFluxograma
    End Function

    ' Runs a click and returns each message box that it showed, as {text, caption}, closing each
    ' from a timer that ticks inside the box's modal loop.
    Friend Function Boxes(click As Action) As List(Of String())
        Dim seen As New List(Of String())
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each box In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                        Dim text = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                        seen.Add({CStr(text), box.Text})
                        box.Close()
                    Next
                End Sub
            timer.Start()
            click()
        End Using
        Return seen
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.frmCreator = Nothing
        Forms.frmFluxograma = Nothing
        Forms.frmMassCalculator = Nothing
    End Sub
End Class
