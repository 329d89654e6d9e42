<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helper: runs the program's screens inside the test process. Every message box that a
''' screen shows is answered by a timer (the next queued answer, else OK) and its text is kept.
''' </summary>
Public Module Ui
    Public ReadOnly Berichten As New List(Of String)
    Public ReadOnly Fouten As New List(Of Exception)
    Private ReadOnly antwoorden As New Queue(Of DialogResult)
    Private WithEvents klok As Timer

    ''' <summary>A new working folder with the install file, loaded through the main menu.</summary>
    Public Function Start() As CompetitieMenu
        ' The previous test's garbage is finalized here, while no form is at work (see tests.runsettings).
        GC.Collect()
        GC.WaitForPendingFinalizers()
        Dim map As String = Path.Combine(Path.GetTempPath(), "petanque-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(map)
        Environment.CurrentDirectory = map
        ' The data that ships with the program, copied as the start script copies it.
        Directory.CreateDirectory(map & "/data")
        For Each bestand In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../data"))
            File.Copy(bestand, map & "/data/" & Path.GetFileName(bestand))
        Next
        File.WriteAllLines("c:\Program Files\Petanque\voorkeur.txt", {map & "/data", map & "/wedstrijden", "(c) Testclub", "True"})
        Berichten.Clear()
        antwoorden.Clear()
        Fouten.Clear()
        If klok Is Nothing Then
            klok = New Timer With {.Interval = 50}
            klok.Start()
            AddHandler Application.ThreadException, Sub(s, e) Fouten.Add(e.Exception)
        End If
        ' The shared state as a new start of the program has it.
        deel.invoer = False
        deel.spelersteller = 0
        deel.vrijgeven = False
        deel.tempsingle = 0
        Dim menu As New CompetitieMenu
        menu.Show()
        Return menu
    End Function

    Public Sub Antwoord(ByVal ParamArray keuzes() As DialogResult)
        For Each k In keuzes
            antwoorden.Enqueue(k)
        Next
    End Sub

    Private Sub klok_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles klok.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
            Dim veld = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            If veld IsNot Nothing Then
                Berichten.Add(CStr(veld.GetValue(f)))
                f.DialogResult = If(antwoorden.Count > 0, antwoorden.Dequeue(), DialogResult.OK)
            ElseIf f.GetType().Name = "DialogForm" AndAlso f.Text = "Print" AndAlso f.Visible Then
                ' The print dialog is answered with its OK button, as a user does.
                f.AcceptButton.PerformClick()
            ElseIf TypeOf f Is PrintPreviewDialog AndAlso f.Visible Then
                ' A preview is closed once its control holds the pages it drew.
                Dim voorbeeld = DirectCast(f, PrintPreviewDialog).PrintPreviewControl
                If voorbeeld.GetType().GetField("page_infos", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(voorbeeld) IsNot Nothing Then f.Close()
            End If
        Next
    End Sub

    ''' <summary>Runs a control's Click as a user's click does.</summary>
    Public Sub Klik(ByVal knop As Control)
        Roep(knop, "OnClick")
    End Sub

    ''' <summary>Raises a control's event through its On method, e.g. "OnLeave".</summary>
    Public Sub Roep(ByVal knop As Control, ByVal methode As String)
        GetType(Control).GetMethod(methode, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(knop, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>Runs a print preview button and counts the pages its document draws.</summary>
    Public Function Voorbeeld(ByVal knop As Button, ByVal document As Drawing.Printing.PrintDocument) As Integer
        Dim paginas As Integer = 0
        ' A document that never ends is stopped, so its test fails instead of hanging.
        Dim teller As Drawing.Printing.PrintPageEventHandler = Sub(s, e)
                                                                   paginas += 1
                                                                   e.Cancel = paginas > 50
                                                               End Sub
        AddHandler document.PrintPage, teller
        Klik(knop)
        RemoveHandler document.PrintPage, teller
        Return paginas
    End Function

    ''' <summary>Runs a print button, OK in its dialog, and returns the text of the PDF that the cups-pdf printer writes.</summary>
    Public Function Afdruk(ByVal knop As Button) As String
        Dim map = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim begin = DateTime.Now
        Klik(knop)
        For poging = 1 To 300
            Threading.Thread.Sleep(100)
            Dim pdf = If(Directory.Exists(map), New DirectoryInfo(map).GetFiles("*.pdf").FirstOrDefault(Function(b) b.LastWriteTime >= begin), Nothing)
            If pdf IsNot Nothing AndAlso File.ReadAllText(pdf.FullName).TrimEnd().EndsWith("%%EOF") Then
                Dim lezer = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & pdf.FullName & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                Dim tekst = lezer.StandardOutput.ReadToEnd()
                lezer.WaitForExit()
                Return tekst
            End If
        Next
        Throw New TimeoutException("No PDF printed in " & map)
    End Function

    Public Sub Toon(ByVal scherm As Form)
        scherm.Show()
        ' A window gets no focus from a window manager under Xvfb: raise Activated as focus does.
        GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(scherm, {EventArgs.Empty})
        Application.DoEvents()
    End Sub
End Module
