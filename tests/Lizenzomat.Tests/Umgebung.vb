Imports System.Data.SqlServerCe
Imports Lizenzomat.My.MyProject

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Shared test set-up: a fresh database in a temporary working folder, the program's
''' default forms, and answers to modal dialogs.</summary>
Public Module Umgebung
    Public Const Verbindung As String = "datasource = Lizenzomat.sdf;Password=<password>"

    ''' <summary>Makes a temporary working folder with a database from the shipped schema and the
    ''' given programs (name, user, code), closes every form of a previous test and clears the
    ''' settings that would stop or change the start (update check, passwords, stored code).</summary>
    Public Function NeueDatenbank(ParamArray programme As String()) As String
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        Forms.Form1 = Nothing
        With Global.Lizenzomat.My.MySettings.Default
            .AutoUpdate = False : .PrgPasswort = "" : .PrgPasswort256 = "" : .PrgExit = False
            .LizLizenzcode = "" : .Tab_Fontsize = 10
        End With
        Dim ordner = Path.Combine(Path.GetTempPath(), "liz" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(ordner)
        Dim schema = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Lizenzomat.sql"))
        Environment.CurrentDirectory = ordner
        File.WriteAllBytes("Lizenzomat.sdf", New Byte() {})
        Sql(schema)
        For Each p In programme
            Sql("INSERT INTO Lizenzen (Programmname, Benutzername, Lizenzcode, Sonstiges, Bemerkung) VALUES (@p, @p, @p, '', '')", p)
        Next
        Return ordner
    End Function

    ''' <summary>Runs SQL on the test database; @p takes the first value.</summary>
    Public Function Sql(text As String, ParamArray werte As Object()) As DataTable
        Dim cn As New SqlCeConnection With {.ConnectionString = Verbindung}
        Dim cmd As New SqlCeCommand(text, cn)
        If werte.Length > 0 Then cmd.Parameters.AddWithValue("@p", werte(0))
        Dim dt As New DataTable
        cn.Open()
        Dim da As New SqlCeDataAdapter(cmd)
        da.Fill(dt)
        cn.Close()
        Return dt
    End Function

    ''' <summary>Presses the button with the given text in the next modal dialog that opens, and
    ''' keeps the dialog's text in the returned list.</summary>
    Public Function Antworte(knopf As String) As List(Of String)
        Dim gesehen As New List(Of String)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f In Application.OpenForms.Cast(Of Form).Reverse()
                                   If Not f.Modal Then Continue For
                                   Dim b = Alle(f).OfType(Of Button).FirstOrDefault(Function(x) x.Text.Replace("&", "") = knopf)
                                   If b Is Nothing Then Continue For
                                   t.Stop()
                                   gesehen.Add(f.Text & ": " & String.Join(" ", Alle(f).Where(Function(x) Not TypeOf x Is Button).Select(Function(x) x.Text)))
                                   b.PerformClick()
                                   Exit For
                               Next
                           End Sub
        t.Start()
        Return gesehen
    End Function

    Public Function Alle(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(Alle(x)))
    End Function

    ''' <summary>Opens the main window as My.Application does and lets its start finish.</summary>
    Public Function StarteForm1() As Lizenzomat.Form1
        Forms.Form1.Show()
        Application.DoEvents()
        Return Forms.Form1
    End Function

    ''' <summary>Runs the action in the visible form of type T once oeffne shows it, then closes it if
    ''' still open; a failed check inside is thrown here.</summary>
    Public Sub Im(Of T As Form)(oeffne As Action, aktion As Action(Of T))
        Dim fehler As Exception = Nothing
        Dim z As New Timer With {.Interval = 100}
        AddHandler z.Tick, Sub()
            Dim d = System.Windows.Forms.Application.OpenForms.OfType(Of T).FirstOrDefault(Function(x) x.Visible)
            If d Is Nothing Then Return
            z.Stop()
            Try
                aktion(d)
            Catch ex As Exception
                fehler = ex
            End Try
            If d.Visible Then d.Close()
        End Sub
        z.Start()
        oeffne()
        z.Dispose()
        If fehler IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(fehler).Throw()
    End Sub
End Module
