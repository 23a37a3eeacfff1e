' Helpers for the tests: databases built from the shipped schema-and-seed scripts, and the program
' started behind its login on a freshly laid-down data folder.
Imports Devart.Data.SQLite
Imports BrineTix

' The screens share the program's globals and its one data folder: no two tests at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module TestDaten

    Function RepoRoot() As String
        Dim dir As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(dir, "Automat.slnx"))
            dir = Path.GetDirectoryName(dir.TrimEnd("/"c))
        Loop
        Return dir
    End Function

    ''' <summary>Writes a new database file from 001_BrineTix/data/&lt;script&gt;.sql and returns its path.</summary>
    Function NeueDatenbank(script As String) As String
        Dim db As String = Path.Combine(Path.GetTempPath(), "brinetix-test-" & Guid.NewGuid().ToString("N") & ".db")
        Dim p As New ProcessStartInfo("sqlite3", """" & db & """") With {.RedirectStandardInput = True, .UseShellExecute = False}
        Using proc As Process = Process.Start(p)
            proc.StandardInput.Write(File.ReadAllText(Path.Combine(RepoRoot(), "001_BrineTix", "data", script & ".sql")))
            proc.StandardInput.Close()
            proc.WaitForExit()
            Assert.Equal(0, proc.ExitCode)
        End Using
        Return db
    End Function

    Function Verbindung(db As String) As SQLiteConnection
        Return New SQLiteConnection With {.ConnectionString = "DataSource=" & db}
    End Function

    ''' <summary>sqlite3 on a database file; the werte are bound to ?1, ?2 ... (sqlite3's .parameter set).</summary>
    Function Sql(db As String, query As String, ParamArray werte() As Object) As String
        Dim parameter As String = String.Concat(werte.Select(Function(w, i) "-cmd "".parameter set ?" & (i + 1) & " " & CStr(w) & """ "))
        Dim p As New ProcessStartInfo("sqlite3", parameter & """" & db & """ """ & query & """") With {.RedirectStandardOutput = True, .UseShellExecute = False}
        Using proc As Process = Process.Start(p)
            Dim out As String = proc.StandardOutput.ReadToEnd().Trim()
            proc.WaitForExit()
            Return out
        End Using
    End Function

    ''' <summary>The data folder the program uses under Mono (CommonDocuments is empty there).</summary>
    Public Const Datenordner As String = "/Valrivan/Konfigurator/"
    Public Const Datenbanken As String = Datenordner & "Datenbanken/"
    Public Const BrauG3 As String = Datenbanken & "BrauG3.db"
    Public Const Konfigurator As String = Datenbanken & "Konfigurator.db"
    Public Const Archiv As String = Datenordner & "Archive/"

    ''' <summary>Lays the data folder down anew from the shipped scripts.</summary>
    Sub FrischeDaten()
        Dim p As New ProcessStartInfo("bash", """" & Path.Combine(RepoRoot(), "001_BrineTix", "data", "install-data.sh") & """ --force") With {.UseShellExecute = False}
        Using proc As Process = Process.Start(p)
            proc.WaitForExit()
            Assert.Equal(0, proc.ExitCode)
        End Using
    End Sub

    ''' <summary>
    ''' Starts the program as it starts itself, with a login stored in Konfigurator.db, and returns the
    ''' main form: no screen open, and no menu, open tab or marked row remembered from an earlier test
    ''' (the program keeps them in globals for the data it had then).
    ''' </summary>
    Function StarteHinterLogin(Optional login As Defines.eLogin = Defines.eLogin.Administrator) As Hauptform
        Globals.gMainMenu = 0 : Globals.gSubMenu = 0
        Globals.gProdDef_MarkedRow = 0 : Globals.gProdDefUpdateTab_MarkedRow = 0 : Globals.gProdDefDos_MarkedRow = 0
        Globals.gProdArch_MarkedRow = 0 : Globals.gProdArchDos_MarkedRow = 0
        Globals.gAutDef_OpenTab = 0 : Globals.gTast_OpenTab = 0 : Globals.gZahlungssyst_OpenTab = 0
        FrischeDaten()
        Sql(Datenordner & "Datenbanken/Konfigurator.db", "UPDATE T_Konfigurator_Property SET Login = ?1", CInt(login))
        ' The machine is the stand-in on this computer, never the address the program defaults to.
        BrineTix.My.MySettings.Default.Item("Maschine_Adresse") = "127.0.0.1"
        Dim formulare = BrineTix.My.MyProject.Forms
        formulare.Hauptform.Dispose()
        formulare.Popup_Login.Dispose()
        Dim anmeldung As Popup_Login = formulare.Popup_Login
        anmeldung.Show()
        ' A bare Xvfb has no window manager to activate the form: raise Activated as one would.
        GetType(Form).GetMethod("OnActivated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(anmeldung, {EventArgs.Empty})
        Application.DoEvents()
        Return formulare.Hauptform
    End Function

End Module

