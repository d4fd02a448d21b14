Imports System.Collections.Concurrent
Imports System.Threading
Imports GALVOTOR.My.MyProject

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on one UI thread, in a working folder of the tests' own (test.sh
''' gives them their own HOME, so their own Mono registry), and starts the program once the way
''' it starts: Haupt01 shown.
''' </summary>
Friend Module Programm
    Friend Ordner As String = Path.Combine(Path.GetTempPath(), "galvotor-tests-" & Guid.NewGuid().ToString("N"))
    Friend LizenzGezeigt As Boolean
    Friend WeiterVorZustimmung As Boolean = True
    Private ReadOnly Auftraege As New BlockingCollection(Of Action)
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
            fertig.Wait()
        End Using
        If fehler IsNot Nothing Then Throw New Exception("UI: " & fehler.Message, fehler)
    End Sub

    ''' <summary>
    ''' Answers the next form that passt() finds open (a dialog in its modal loop), on the UI
    ''' thread, as a user would.
    ''' </summary>
    Sub Beantworten(ByVal passt As Func(Of Form, Boolean), ByVal antwort As Action(Of Form))
        Dim uhr As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler uhr.Tick, Sub()
                                 For Each f As Form In Application.OpenForms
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
                        text?.Invoke(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                        f.DialogResult = ergebnis
                    End Sub)
    End Sub

    Sub Starten()
        If gestartet Then Return
        gestartet = True
        Directory.CreateDirectory(Ordner)
        For Each datei In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "install"))
            File.Copy(datei, Path.Combine(Ordner, "C:\ROPO-CHECK100\" & Path.GetFileName(datei)))
        Next
        Directory.SetCurrentDirectory(Ordner)
        Ui(Sub()
               Beantworten(Of GALVOTOR.Lizenz18)(Sub(l)
                                                     LizenzGezeigt = True
                                                     WeiterVorZustimmung = l.cmdWeiter.Enabled
                                                     l.chkZustimmung.Checked = True
                                                     l.cmdWeiter.PerformClick()
                                                 End Sub)
               Forms.Haupt01.Show()
               Application.DoEvents()
           End Sub)
    End Sub

    ''' <summary>My.Forms keeps its default instances per thread, so they are fetched on the UI thread.</summary>
    Function Haupt() As GALVOTOR.Haupt01
        Starten()
        Dim h As GALVOTOR.Haupt01 = Nothing
        Ui(Sub() h = Forms.Haupt01)
        Return h
    End Function
End Module
