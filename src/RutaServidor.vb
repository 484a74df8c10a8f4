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

        ' The adapters read My.Settings.Conexion (from connectionStrings under .NET, from
        ' applicationSettings under Mono) and the reports the connection string
        ' RaldeVan.Settings.Conexion: all three are written into the program's config file.
        Dim config As Configuration = ConfigurationManager.OpenMappedExeConfiguration(New ExeConfigurationFileMap With {.ExeConfigFilename = AppDomain.CurrentDomain.SetupInformation.ConfigurationFile}, ConfigurationUserLevel.None)
        config.ConnectionStrings.ConnectionStrings("RaldeVan.My.MySettings.Conexion").ConnectionString = cadena
        config.ConnectionStrings.ConnectionStrings("RaldeVan.Settings.Conexion").ConnectionString = cadena
        Dim seccion As ClientSettingsSection = config.GetSection("applicationSettings/RaldeVan.My.MySettings")
        seccion.Settings.Get("Conexion").Value.ValueXml.InnerText = cadena
        seccion.SectionInformation.ForceSave = True
        config.Save(ConfigurationSaveMode.Modified)

        ' The open windows keep their connections and Mono keeps the connection strings it has
        ' read, so the new file is opened from the next start on.
        If MsgBox("Ruta del Servidor guardada... El Sistema debe reiniciarse para abrir la nueva Base de Datos. Desea reiniciarlo ahora?", MsgBoxStyle.Information + MsgBoxStyle.YesNo, "RUTA DEL SERVIDOR") = MsgBoxResult.Yes Then
            Application.Restart()
        Else
            Me.Close()
        End If
    End Sub
End Class
