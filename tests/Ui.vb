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

    ''' <summary>The title and text of the message box that the action shows, which is closed; Nothing if none.</summary>
    Protected Shared Function MessageShownBy(ByVal action As Action) As String
        ' The box is modal: a timer reads it while it is shown, then closes it.
        Dim message As String = Nothing
        Using reader As New Timer() With {.Interval = 100}
            AddHandler reader.Tick, Sub()
                                        Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(form) form.Modal)
                                        If box Is Nothing Then Return
                                        reader.Stop()
                                        message = box.Text & ": " & box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)
                                        box.Close()
                                    End Sub
            reader.Start()
            action()
        End Using
        Return message
    End Function

    ''' <summary>Brings a window to the front as the user does, and waits for the window manager.</summary>
    Protected Shared Sub Activate(ByVal form As Form)
        Dim activated As Boolean
        Dim handler As EventHandler = Sub() activated = True
        AddHandler form.Activated, handler
        form.Activate()
        Dim limit As Date = Now.AddSeconds(3)
        Do
            Application.DoEvents()
        Loop Until activated OrElse Now > limit
        RemoveHandler form.Activated, handler
    End Sub

    ''' <summary>Types into a box bound to a row and leaves it, which writes the text into the row.</summary>
    Protected Shared Sub Type(ByVal box As TextBox, ByVal text As String)
        box.Text = text
        box.DataBindings("Text").WriteValue()
    End Sub

    ''' <summary>Selects the row of a window's list whose column holds the value.</summary>
    Protected Shared Sub SelectRow(ByVal rows As BindingSource, ByVal column As String, ByVal value As String)
        For position = rows.Count - 1 To 0 Step -1
            If rows(position)(column).ToString() = value Then
                rows.Position = position
                Return
            End If
        Next
        Throw New ArgumentException(value & " is not listed")
    End Sub

    Protected Sub OpenCalorieMeter()
        Forms.f1.Show()
        Click(Forms.f1.L1)
    End Sub

    Protected Sub ChooseFood(ByVal foodname As String)
        SelectRow(Forms.Form2.FOODCABindingSource, "foodname", foodname)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.Dialog1 = Nothing
        Forms.Dialog2 = Nothing
        Forms.Form2 = Nothing
        Forms.Profile = Nothing
        Forms.f1 = Nothing
    End Sub
End Class
