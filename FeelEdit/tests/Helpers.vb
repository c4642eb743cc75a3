Imports System.Threading

''' <summary>
''' Shared steps of the tests: a fresh copy of the stand-in Feel folder, a main window that has
''' opened it, the message pump, and answers to the modal windows that the program opens.
''' </summary>
Module Helpers

    Function RepoRoot() As String
        Dim cartella As New DirectoryInfo(TestContext.CurrentContext.TestDirectory)
        While Not Directory.Exists(Path.Combine(cartella.FullName, "stubs", "feel"))
            cartella = cartella.Parent
        End While
        Return cartella.FullName
    End Function

    ''' <summary>
    ''' Copies stubs/feel and stubs/emulator into a new temporary folder, which becomes the working
    ''' folder as the repository is for the README's start command, and returns its path.
    ''' </summary>
    Function CopyStubs() As String
        Dim copia As String = Path.Combine(Path.GetTempPath(), "feeledit-" & Guid.NewGuid().ToString("N"))
        For Each nome As String In {"feel", "emulator"}
            Dim origine As String = Path.Combine(RepoRoot(), "stubs", nome)
            Dim destinazione As String = Path.Combine(copia, "stubs", nome)
            Directory.CreateDirectory(destinazione)
            For Each cartella As String In Directory.GetDirectories(origine, "*", SearchOption.AllDirectories)
                Directory.CreateDirectory(cartella.Replace(origine, destinazione))
            Next
            For Each file As String In Directory.GetFiles(origine, "*", SearchOption.AllDirectories)
                IO.File.Copy(file, file.Replace(origine, destinazione))
            Next
        Next
        Environment.CurrentDirectory = copia
        Return copia
    End Function

    Sub RemoveStubs(ByVal copia As String)
        Environment.CurrentDirectory = RepoRoot()
        Directory.Delete(copia, True)
    End Sub

    Function OpenMain(ByVal cartella As String) As main
        Dim finestra As New main()
        finestra.Show()
        finestra.txtFeelFolder.Text = cartella
        Pump()
        Return finestra
    End Function

    ''' <summary>
    ''' Closes a main window whatever it has left unsaved.
    ''' </summary>
    Sub Discard(ByVal finestra As main)
        For Each aperta As Form In Application.OpenForms.Cast(Of Form).ToList()
            If aperta IsNot finestra Then aperta.Dispose()
        Next
        finestra.Dispose()
        Pump()
    End Sub

    Sub Pump(Optional ByVal millisecondi As Integer = 150)
        Dim tempo As Stopwatch = Stopwatch.StartNew()
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While tempo.ElapsedMilliseconds < millisecondi
    End Sub

    Function PumpUntil(ByVal condizione As Func(Of Boolean), Optional ByVal millisecondi As Integer = 5000) As Boolean
        Dim tempo As Stopwatch = Stopwatch.StartNew()
        While Not condizione() AndAlso tempo.ElapsedMilliseconds < millisecondi
            Pump(20)
        End While
        Return condizione()
    End Function

    ''' <summary>
    ''' Calls risposta with the first visible form of type T (of the class named classe, when given)
    ''' once it is open, which runs inside that form's modal loop.
    ''' </summary>
    Sub WhenShown(Of T As Form)(ByVal risposta As Action(Of T), Optional ByVal classe As String = Nothing)
        Dim orologio As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler orologio.Tick,
            Sub()
                For Each aperta As Form In Application.OpenForms
                    If TypeOf aperta Is T AndAlso aperta.Visible AndAlso (classe Is Nothing OrElse aperta.GetType().Name = classe) Then
                        orologio.Stop()
                        orologio.Dispose()
                        risposta(CType(aperta, T))
                        Exit For
                    End If
                Next
            End Sub
        orologio.Start()
    End Sub

    ''' <summary>
    ''' Runs xdotool on the test's X display, e.g. "keydown a".
    ''' </summary>
    Sub Xdotool(ByVal argomenti As String)
        Using processo As Process = Process.Start(New ProcessStartInfo("xdotool", argomenti) With {.UseShellExecute = False})
            processo.WaitForExit()
        End Using
    End Sub

    Function IniLine(ByVal chiave As String, ByVal valore As String) As String
        Return chiave & Space(40 - chiave.Length) & valore
    End Function

End Module

''' <summary>
''' For each test, a fresh copy of the stand-ins and a main window that has opened its Feel folder.
''' </summary>
Public MustInherit Class FeelFixture

    Protected radice As String
    Protected feel As String
    Protected finestra As main

    <SetUp>
    Public Sub ApriFeel()
        radice = CopyStubs()
        feel = Path.Combine(radice, "stubs", "feel")
        Prepara()
        finestra = OpenMain(feel)
    End Sub

    ''' <summary>
    ''' Runs before the window opens the folder.
    ''' </summary>
    Protected Overridable Sub Prepara()
    End Sub

    <TearDown>
    Public Sub ChiudiFeel()
        Discard(finestra)
        RemoveStubs(radice)
    End Sub

End Class
