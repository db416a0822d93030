Public Class Hilfe
    Private seite As String = ""

    ''' <summary>
    ''' Page name (".htm" is added where missing) from the folder hilfe beside the program, or an
    ''' address beginning with "www." or "http" that opens in the default browser. Each time it is
    ''' set the window shows that page.
    ''' </summary>
    Public Property hilfeurl As String
        Get
            Return seite
        End Get
        Set(ByVal value As String)
            seite = value
            seiteanzeigen()
        End Set
    End Property

    Sub seiteanzeigen()
        If seite.StartsWith("www.") Or seite.StartsWith("http") Then
            Dim adresse As String = seite
            If seite.StartsWith("www.") Then adresse = "http://" & seite
            Try
                Process.Start(adresse)
                TextBox1.Text = "Die Seite " & seite & " wurde im Standardbrowser geöffnet."
            Catch ex As Exception
                TextBox1.Text = "Die Seite " & seite & " konnte nicht geöffnet werden: " & ex.Message
            End Try
            Return
        End If

        Dim datei As String = seite
        If datei.EndsWith(".htm") = False Then datei = datei & ".htm"
        datei = My.Application.Info.DirectoryPath & "\hilfe\" & datei
        If My.Computer.FileSystem.FileExists(datei) Then
            TextBox1.Text = My.Computer.FileSystem.ReadAllText(datei)
        Else
            TextBox1.Text = "Hilfeseite nicht gefunden: " & datei
        End If
    End Sub

    Private Sub Hilfe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.farbe1
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click ' schließen
        Close()
    End Sub
End Class
