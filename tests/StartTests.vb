Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices

Public Class StartTests

    <Fact>
    Public Sub TheProgramStartsSensorFormWithEightTabsAndAStatusBar()
        ' OnCreateMainForm and MainForm are protected, so reflection builds the startup form the
        ' way the application would and reads it back.
        Dim app As New Global.MachineDiagnostics.My.MyApplication()
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Using form As SensorForm = GetType(WindowsFormsApplicationBase).GetProperty("MainForm", flags).GetValue(app, Nothing)
            Dim tabs As String() = form.TabCtrl.TabPages.Cast(Of TabPage).Select(Function(p) p.Text).ToArray()
            ' Assert.Equal compares the captions in order, so the tab order is checked too.
            Assert.Equal(New String() {"EMBOSSER", "TIPPER", "FEEDER", "SENSORS", "CARRIAGE", "CARRIAGE_EMBOSS", "COMMANDS", "CLEANING"}, tabs)
            ' The status label's parent is the form itself, not one of the tabs.
            Assert.Same(form, form.LblStatus.Parent)
            Assert.StartsWith("STATUS", form.LblStatus.Text)
        End Using
    End Sub

End Class
