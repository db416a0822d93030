''' <summary>
''' A notes window that keeps one free-text note in notiz.txt inside the folder named by
''' Form1.dateipfadconfig. Opening the window reads that file into the rich text box. Saving writes
''' the box text back over the file, and ending saves first and then closes. Two labels work as a
''' pair of toggles for keeping the window on top, with the sunken border marking the active choice.
''' Menu items change the box font or open a help page.
''' </summary>
Public Class notiz

    Private Sub notiz_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Label2 starts sunken because a new form is not TopMost, so the labels match the real
        ' state from the start.
        Label2.BorderStyle = BorderStyle.Fixed3D
        Label1.BorderStyle = BorderStyle.FixedSingle
        Me.MaximizeBox = False
        notizladen()
    End Sub
    Sub notizladen()
        Dim strFile As String
        Dim sr As IO.StreamReader
        Dim txtNotiz As String
        ' Form1.dateipfadconfig must already hold the folder path, without a trailing backslash,
        ' before this form loads and before any save.
        strFile = Form1.dateipfadconfig & "\notiz.txt"
        ' When there is no note file yet, the box keeps its designer text and nothing is created
        ' until the first save.
        If (My.Computer.FileSystem.FileExists(strFile)) Then
            sr = My.Computer.FileSystem.OpenTextFileReader(strFile, System.Text.Encoding.Default)
            txtNotiz = sr.ReadToEnd
            sr.Close()
            ' This replaces the whole box content rather than appending to it.
            Me.RichTextBox1.Text = txtNotiz
        End If

    End Sub
    ''' <summary>
    ''' Overwrites notiz.txt with the box text as it is, so saving again adds no line break. Only
    ''' the text is stored, so the chosen font is back to the designer font on the next open.
    ''' </summary>
    Sub notizspeichern()
        Dim txtNotiz As String
        txtNotiz = Me.RichTextBox1.Text
        Dim strFile As String
        Dim sw As IO.StreamWriter
        strFile = Form1.dateipfadconfig & "\notiz.txt"

        ' False turns off append, so the file is cut and rewritten each time. It is created if it
        ' does not exist.
        sw = My.Computer.FileSystem.OpenTextFileWriter(strFile, False)
        sw.Write(txtNotiz)
        sw.Close()

    End Sub
    Sub beenden()
        ' Saving comes before Close so the text is still readable from the box. Closing the window
        ' any other way runs no save in this class.
        notizspeichern()
        Me.Close()
    End Sub

    Private Sub SpeichernToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SpeichernToolStripMenuItem.Click
        notizspeichern()
    End Sub

    Private Sub SchriftÄndernToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SchriftÄndernToolStripMenuItem.Click

    End Sub

    Private Sub BeendenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        beenden()
    End Sub

    Private Sub ToolStripMenuItem1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem1.Click
        ' Each font item sets 9 point at once and changes only the display, with no effect on the
        ' stored text.
        RichTextBox1.Font = New System.Drawing.Font("Lucida Handwriting", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
    
    Private Sub ToolStripMenuItem2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem2.Click
        RichTextBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

    Private Sub CooperBlackToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CooperBlackToolStripMenuItem.Click
        RichTextBox1.Font = New System.Drawing.Font("Cooper Black", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

    Private Sub FreestyleScryptToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles FreestyleScryptToolStripMenuItem.Click
        RichTextBox1.Font = New System.Drawing.Font("Freestyle Script", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

    Private Sub GigiToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GigiToolStripMenuItem.Click
        RichTextBox1.Font = New System.Drawing.Font("Gigi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

    End Sub

    Private Sub MarletToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles MarletToolStripMenuItem.Click
        ' The last argument is the GDI character set handed to the Font. Most items pass 0, while
        ' this one and SimHei pass their own values.
        RichTextBox1.Font = New System.Drawing.Font("Marlett", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))

    End Sub

    Private Sub PapyrusToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PapyrusToolStripMenuItem.Click
        RichTextBox1.Font = New System.Drawing.Font("Papyrus", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

    End Sub

    Private Sub SimHeiToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SimHeiToolStripMenuItem.Click
        RichTextBox1.Font = New System.Drawing.Font("SimHei", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))

    End Sub

    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click
        ' Label1 pins the window above other windows, and its border is sunk to show it is active.
        TopMost = True
        Label1.BorderStyle = BorderStyle.Fixed3D
        Label2.BorderStyle = BorderStyle.FixedSingle
    End Sub

    Private Sub Label2_Click(sender As System.Object, e As System.EventArgs) Handles Label2.Click
        ' Label2 undoes the pin and takes over the sunken border.
        TopMost = False
        Label2.BorderStyle = BorderStyle.Fixed3D
        Label1.BorderStyle = BorderStyle.FixedSingle

    End Sub

    Private Sub ToolStripMenuItem3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripMenuItem3.Click
        ' The page name is set before Show so the help form has it when it displays.
        Hilfe.hilfeurl = "page0018.htm"
        Hilfe.Show()
    End Sub
End Class
