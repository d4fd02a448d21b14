Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading
Imports GALVOTOR.My.MyProject

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on one UI thread, in a working folder of the tests' own (test.sh
''' gives them their own HOME, so their own Mono registry), and starts the program once the way
''' it starts: My.Application's OnCreateMainForm, then Haupt01 shown. The scale stand-in runs
''' beside it at Port, started first, as a user starts the scale before the program.
''' </summary>
Friend Module Programm
    Friend Ordner As String = Path.Combine(Path.GetTempPath(), "galvotor-tests-" & Guid.NewGuid().ToString("N"))
    Friend Const Port As String = "/dev/ttyUSB9"
    Friend LizenzGezeigt As Boolean
    Friend WeiterVorZustimmung As Boolean = True
    Private ReadOnly Auftraege As New BlockingCollection(Of Action)
    Private ReadOnly WaageAusgabe As New Text.StringBuilder
    Private Waage As Process
    Private gestartet As Boolean

    Sub New()
        Dim faden As New Thread(Sub()
                                    For Each auftrag In Auftraege.GetConsumingEnumerable()
                                        auftrag()
                                    Next
                                End Sub)
        faden.IsBackground = True
        faden.SetApartmentState(ApartmentState.STA)
        faden.Start()
    End Sub

    ''' <summary>Runs aktion on the UI thread and waits for it; its exception is thrown here.</summary>
    Sub Ui(ByVal aktion As Action)
        Dim fehler As Exception = Nothing
        Using fertig As New ManualResetEventSlim
            Auftraege.Add(Sub()
                              Try
                                  aktion()
                              Catch ex As Exception
                                  fehler = ex
                              Finally
                                  fertig.Set()
                              End Try
                          End Sub)
            If Not fertig.Wait(TimeSpan.FromSeconds(30)) Then Throw New TimeoutException("UI")
        End Using
        If fehler IsNot Nothing Then Throw New Exception("UI: " & fehler.Message, fehler)
    End Sub

    Sub Warten(ByVal bis As Func(Of Boolean))
        Dim ende = Date.Now.AddSeconds(10)
        Do Until bis()
            If Date.Now > ende Then Throw New TimeoutException()
            Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>
    ''' Answers the next form that passt() finds open (a dialog in its modal loop), on the UI
    ''' thread, as a user would.
    ''' </summary>
    Sub Beantworten(ByVal passt As Func(Of Form, Boolean), ByVal antwort As Action(Of Form))
        Dim uhr As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler uhr.Tick, Sub()
                                 For Each f As Form In Windows.Forms.Application.OpenForms
                                     If f.Visible AndAlso passt(f) Then
                                         uhr.Dispose()
                                         antwort(f)
                                         Return
                                     End If
                                 Next
                             End Sub
        uhr.Start()
    End Sub

    Sub Beantworten(Of T As Form)(ByVal antwort As Action(Of T))
        Beantworten(Function(f) TypeOf f Is T, Sub(f) antwort(CType(f, T)))
    End Sub

    ''' <summary>
    ''' Answers the next message box with ergebnis; its text goes to text. Mono's message box is
    ''' a form of its own (MessageBoxForm) that keeps the text in msgbox_text.
    ''' </summary>
    Sub Meldung(ByVal ergebnis As DialogResult, Optional ByVal text As Action(Of String) = Nothing)
        Beantworten(Function(f) f.GetType().Name = "MessageBoxForm",
                    Sub(f)
                        text?.Invoke(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                        f.DialogResult = ergebnis
                    End Sub)
    End Sub

    ''' <summary>
    ''' Answers the next file or folder dialog with pfad, as typed into its name box and
    ''' confirmed. Mono's dialogs are forms (DialogForm) whose owner is the dialog.
    ''' </summary>
    Sub Datei(ByVal pfad As String)
        Beantworten(Function(f) f.GetType().Name = "DialogForm",
                    Sub(f)
                        Dim feld = Function(o As Object, name As String) If(o.GetType().GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance),
                                                                              o.GetType().BaseType.GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance))
                        Dim dialog = feld(f, "owner").GetValue(f)
                        If TypeOf dialog Is FolderBrowserDialog Then
                            feld(dialog, "selectedPath").SetValue(dialog, pfad)
                            f.DialogResult = DialogResult.OK
                        Else
                            CType(feld(dialog, "fileNameComboBox").GetValue(dialog), ComboBox).Text = pfad
                            CType(feld(dialog, "openSaveButton").GetValue(dialog), Button).PerformClick()
                        End If
                    End Sub)
    End Sub

    ''' <summary>The scale stand-in sends wert; waits until the program's handler has read it.</summary>
    Sub Senden(ByVal wert As Integer)
        Waage.StandardInput.WriteLine(wert)
        Warten(Function() Messwert = wert)
    End Sub

    ''' <summary>Picks Port under Schnittstelle and presses Verbinden.</summary>
    Sub Verbinden(ByVal h As GALVOTOR.Haupt01)
        Ui(Sub()
               h.ComboBox_Comport.SelectedIndex = -1
               h.ComboBox_Comport.SelectedItem = Port
               h.Button_Connect.PerformClick()
           End Sub)
    End Sub

    ''' <summary>What the program wrote to the scale stand-in so far, in its hex lines.</summary>
    Function VomProgramm() As String
        SyncLock WaageAusgabe
            Return WaageAusgabe.ToString()
        End SyncLock
    End Function

    Private Sub WaageStarten()
        Dim skript = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "waage.sh")
        Dim start As New ProcessStartInfo("bash", String.Join(" ", skript, Port, Path.Combine(Ordner, "waage"))) With {
            .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True}
        start.EnvironmentVariables("PAUSE") = "0"
        Waage = Process.Start(start)
        AddHandler Waage.OutputDataReceived, Sub(s, e)
                                                 SyncLock WaageAusgabe
                                                     WaageAusgabe.AppendLine(e.Data)
                                                 End SyncLock
                                             End Sub
        Waage.BeginOutputReadLine()
        Warten(Function() File.Exists(Path.Combine(Ordner, "waage")))
    End Sub

    Sub Starten()
        If gestartet Then Return
        gestartet = True
        Directory.CreateDirectory(Ordner)
        WaageStarten()
        For Each quelle In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "install"))
            File.Copy(quelle, Path.Combine(Ordner, "C:\ROPO-CHECK100\" & Path.GetFileName(quelle)))
        Next
        Directory.SetCurrentDirectory(Ordner)
        Ui(Sub()
               Beantworten(Of GALVOTOR.Lizenz18)(Sub(l)
                                                     LizenzGezeigt = True
                                                     WeiterVorZustimmung = l.cmdWeiter.Enabled
                                                     l.chkZustimmung.Checked = True
                                                     l.cmdWeiter.PerformClick()
                                                 End Sub)
               Hauptfenster()
           End Sub)
    End Sub

    Private Sub Hauptfenster()
        Dim anwendung = Application
        anwendung.GetType().GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(anwendung, Nothing)
        Forms.Haupt01.Show()
        Windows.Forms.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' My.Forms keeps its default instances per thread, so they are fetched on the UI thread.
    ''' After Beenden the program is started again, as a second start.
    ''' </summary>
    Function Haupt() As GALVOTOR.Haupt01
        Starten()
        Dim h As GALVOTOR.Haupt01 = Nothing
        Ui(Sub()
               If Not Forms.Haupt01.Visible Then Hauptfenster()
               h = Forms.Haupt01
           End Sub)
        Return h
    End Function
End Module
