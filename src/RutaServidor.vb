Imports System.Configuration
Imports System.Data.Common

Public Class RutaServidor
    Private Sub RutaServidor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The file the connection in use opens, with |DataDirectory| resolved.
        Using conexion As New OleDb.OleDbConnection(My.Settings.Conexion)
            RutaTextEdit.Text = conexion.DataSource
        End Using
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        OpenFileDialog1.FileName = RutaTextEdit.Text
        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            RutaTextEdit.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        If RutaTextEdit.Text = Nothing Then
            MsgBox("Debe indicar la Ruta de la Base de Datos...", MsgBoxStyle.Information, "FALTAN DATOS")
            Exit Sub
        End If
        Dim anterior As New DbConnectionStringBuilder With {.ConnectionString = My.Settings.Conexion}
        Dim cadena As String = "Provider=" & anterior("Provider").ToString & ";Data Source=" & RutaTextEdit.Text.Trim

        ' The adapters read My.Settings.Conexion, the reports the connection string
        ' RaldeVan.Settings.Conexion: both are written into the program's config file and reloaded,
        ' so every adapter and report opened from now on uses the new file. Under Mono the setting
        ' is read from applicationSettings, under .NET from connectionStrings, so both are written.
        Dim config As Configuration = ConfigurationManager.OpenMappedExeConfiguration(New ExeConfigurationFileMap With {.ExeConfigFilename = AppDomain.CurrentDomain.SetupInformation.ConfigurationFile}, ConfigurationUserLevel.None)
        config.ConnectionStrings.ConnectionStrings("RaldeVan.My.MySettings.Conexion").ConnectionString = cadena
        config.ConnectionStrings.ConnectionStrings("RaldeVan.Settings.Conexion").ConnectionString = cadena
        Dim seccion As ClientSettingsSection = config.GetSection("applicationSettings/RaldeVan.My.MySettings")
        seccion.Settings.Get("Conexion").Value.ValueXml.InnerText = cadena
        seccion.SectionInformation.ForceSave = True
        config.Save(ConfigurationSaveMode.Modified)
        ConfigurationManager.RefreshSection("connectionStrings")
        ConfigurationManager.RefreshSection("applicationSettings/RaldeVan.My.MySettings")
        My.Settings.Reload()

        MsgBox("Ruta del Servidor guardada...", MsgBoxStyle.Information, "RUTA DEL SERVIDOR")
        Me.Close()
    End Sub
End Class
