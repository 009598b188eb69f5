Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Starts the program as its Sub Main does; each test closes the windows it opened.</summary>
Public MustInherit Class WindowTest
    Implements IDisposable

    Friend Shared Function StartMainForm() As Global.LordaTra.PlayeriNaVB
        Dim app = Global.LordaTra.My.MyProject.Application
        ' OnCreateMainForm is protected, so it is invoked by reflection; the generated application
        ' class overrides it to create the startup form and make it MainForm, without the message
        ' loop that Run would start.
        GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
        Dim main = CType(app.ApplicationContext.MainForm, Global.LordaTra.PlayeriNaVB)
        main.Show()
        Return main
    End Function

    ' Raises a control's event through its protected On... method, so that the form's Handles clause runs.
    Friend Shared Sub Raise(target As Object, onEvent As String, e As EventArgs)
        target.GetType().GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {e})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The list is a copy, since each Close removes a form from Application.OpenForms and
        ' enumerating the live collection would then fail.
        For Each form In Application.OpenForms.Cast(Of Form).ToList()
            form.Close()
        Next
    End Sub
End Class

Public Class StartTests
    Inherits WindowTest

    <Fact>
    Public Sub MainFormHoldsThePlayerAndItsMenuOpensSettingsAndAbout()
        Dim main = StartMainForm()
        Assert.Same(main, main.AxWindowsMediaPlayer1.Parent)

        main.SettingsToolStripMenuItem.PerformClick()
        ' Default instances from My.MyProject.Forms are the objects that the main window's
        ' handlers show, so Visible proves each click opened its window.
        Assert.True(Global.LordaTra.My.MyProject.Forms.FormSetting.Visible)
        main.AboutToolStripMenuItem.PerformClick()
        Assert.True(Global.LordaTra.My.MyProject.Forms.FormHelp.Visible)
    End Sub
End Class
