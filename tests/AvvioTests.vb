''' <summary>
''' Checks that the application's own start-up builds a Form1 as its main form, and that showing it
''' creates bmanservice, hides cmb_mag_danea and sets dpa to a single double quote. The default
''' Form1 is disposed first so that a new instance is built. The non-public OnCreateMainForm and
''' MainForm are reached through reflection.
''' </summary>
Public Class AvvioTests

    <Fact>
    Public Sub Lavvio_crea_Form1_e_lo_carica()
        SuUI(Sub()
                 NuovaCartella()
                 Global.DaneaToBman.My.MyProject.Forms.Form1.Dispose()
                 Dim applicazione = Global.DaneaToBman.My.MyProject.Application
                 applicazione.GetType().GetMethod("OnCreateMainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(applicazione, Nothing)
                 Dim principale As Form = applicazione.GetType().GetProperty("MainForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(applicazione)
                 Assert.IsType(Of Form1)(principale)
                 principale.Show()
                 Assert.NotNull(Procedure.bmanservice)
                 Assert.False(CType(principale, Form1).cmb_mag_danea.Visible)
                 Assert.Equal("""", Procedure.dpa)
             End Sub)
    End Sub
End Class
