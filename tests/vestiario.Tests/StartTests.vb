Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices

Public Class StartTests

    <Fact>
    Public Sub TheStartOpensHomeWithItsMenusAndButtons()
        Ui.Run(
            Sub()
                Dim app As New vestiario.My.MyApplication()
                ' OnCreateMainForm is what the application framework calls at start to set its
                ' main form; calling it alone skips the message loop, which the test thread
                ' already runs.
                GetType(vestiario.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(app, Nothing)
                ' MainForm is not public, so reflection reads the form that start created.
                Dim main As vestiario.home = GetType(WindowsFormsApplicationBase).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app)
                main.Show()
                Assert.Equal({"Impostazioni", "Help"}, main.MenuHome.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text))
                Assert.Equal({"Impostazioni generali...", "Aggiorna base dati", "Esci"}, main.ImpostazioniToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem).Select(Function(i) i.Text))
                Assert.True(main.buttonOrdini.Visible And main.Button1.Visible And main.Button2.Visible)
                Assert.Equal("Creazione, gestione e stampa degli ordini", main.Label2.Text)
            End Sub)
    End Sub
End Class
