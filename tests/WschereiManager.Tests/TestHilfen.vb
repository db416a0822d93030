''' <summary>
''' Steps several test classes share: config.txt, German dates, clicks, printing and closing the windows.
''' </summary>
Public Module TestHilfen
    ''' <summary>
    ''' A fresh config.txt and init.txt as the first start writes them, then the given Form1 fields,
    ''' written by the program's own writer and loaded again (loading tells of a missing language file).
    ''' As in the started program, whose Form1_Load sets aktiviert first, the load unlocks the menus
    ''' and stops the trial timer (whose check would lock them and show its message in a later step).
    ''' </summary>
    Public Sub KonfigSchreiben(Optional felder As Action(Of Form1) = Nothing)
        Wäscherei_Manager.My.Settings.aktiviert = True
        Directory.CreateDirectory(App & "\postenliste")
        File.Delete(App & "\postenliste\init.txt")
        MitMeldungen(Sub()
                         Forms.Form1.funktionerstelleconfig()
                         Forms.Form1.funktionconfigladen()
                         If felder IsNot Nothing Then felder(Forms.Form1)
                         Forms.Form1.configschreiben()
                     End Sub)
    End Sub

    ''' <summary>A mouse click on a control without PerformClick (picture boxes, labels).</summary>
    Public Sub Klick(c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Prints a window's document as its menu item's preview does (a preview controller, on the
    ''' default printer) and tells whether the page holds anything drawn in black.
    ''' </summary>
    Public Function SeiteBedruckt(dokument As Drawing.Printing.PrintDocument) As Boolean
        Dim vorschau As New Drawing.Printing.PreviewPrintController
        dokument.PrintController = vorschau
        dokument.Print()
        Using seite As New Drawing.Bitmap(vorschau.GetPreviewPageInfo().Single().Image)
            For x = 0 To seite.Width - 1
                For y = 0 To seite.Height - 1
                    If seite.GetPixel(x, y).GetBrightness() < 0.5 Then Return True
                Next
            Next
        End Using
        Return False
    End Function

    ''' <summary>
    ''' Disposes every open window and every default instance, shown or not, so the next test gets
    ''' new ones (their fields, such as a week list's date, start afresh).
    ''' </summary>
    Public Sub FensterZu()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        For Each fenster In Forms.GetType().GetProperties()
            fenster.SetValue(Forms, Nothing)
        Next
    End Sub

    ''' <summary>German dates while it lives, as the program names its day and week files (a "/" would make folders).</summary>
    Public Class DeutscheKultur
        Implements IDisposable
        Private ReadOnly Vorher As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

        Public Sub New()
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Threading.Thread.CurrentThread.CurrentCulture = Vorher
        End Sub
    End Class
End Module
