Imports System.Reflection

''' <summary>
''' The program's windows are its default form instances (My.Forms), as the forms' own code joins
''' them; each test starts with none of them open.
''' </summary>
Public MustInherit Class UiTest
    Implements IDisposable

    Friend ReadOnly Property Forms As Global.FoodsCaloriesMeter.My.MyProject.MyForms
        Get
            Return Global.FoodsCaloriesMeter.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Clicks a label or a picture as the user does: they have no PerformClick.</summary>
    Protected Shared Sub Click(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    Protected Shared Sub Press(ByVal button As Button)
        button.PerformClick()
        Application.DoEvents()
    End Sub

    Protected Shared Sub Press(ByVal button As ToolStripButton)
        button.PerformClick()
        Application.DoEvents()
    End Sub

    ''' <summary>Brings a window to the front as the user does, and waits for the window manager.</summary>
    Protected Shared Sub Activate(ByVal form As Form)
        form.Activate()
        Dim limit As Date = Now.AddSeconds(5)
        Do
            Application.DoEvents()
        Loop Until Form.ActiveForm Is form OrElse Now > limit
    End Sub

    ''' <summary>Selects the row of the chart (Form2) whose food is named.</summary>
    Protected Sub ChooseFood(ByVal foodname As String)
        Forms.Form2.FOODCABindingSource.Position = Forms.Form2.FOODCABindingSource.Find("foodname", foodname)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.Dialog1 = Nothing
        Forms.Dialog2 = Nothing
        Forms.Form2 = Nothing
        Forms.Profile = Nothing
        Forms.f1 = Nothing
    End Sub
End Class
