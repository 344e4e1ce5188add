Imports System.Reflection
Imports System.Threading
Imports MySql.Data.MySqlClient

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Namespace IntraSell_Net_ImpEx.Tests

    ''' <summary>
    ''' Runs the program's forms on one UI thread, as the program does, and answers the message boxes and file
    ''' dialogs that a job shows, keeping their texts.
    ''' </summary>
    Public Module TestSupport

        Public ReadOnly Messages As New List(Of String)
        Public Answer As DialogResult = DialogResult.Yes
        Public FileToOpen As String

        Private ui As SynchronizationContext
        Private ReadOnly gesehen As New HashSet(Of Form)
        Private unbehandelt As Exception
        Private haengt As String
        Private programGestartet As Boolean

        Private Sub StarteUi()
            Dim bereit As New ManualResetEvent(False)
            Dim t As New Thread(Sub()
                                    ui = New WindowsFormsSynchronizationContext()
                                    SynchronizationContext.SetSynchronizationContext(ui)
                                    Dim watcher As New Windows.Forms.Timer With {.Interval = 100}
                                    AddHandler watcher.Tick, AddressOf Beantworte
                                    ' An exception that no handler of the program catches fails the test, in place
                                    ' of Mono's error dialog, which nothing would close.
                                    AddHandler Application.ThreadException, Sub(s, e) unbehandelt = e.Exception
                                    watcher.Start()
                                    bereit.Set()
                                    Application.Run()
                                End Sub)
            t.SetApartmentState(ApartmentState.STA)
            t.IsBackground = True
            t.Start()
            bereit.WaitOne()
        End Sub

        ''' <summary>
        ''' Answers each box and dialog the first time it is seen. The click runs after the timer's tick: Mono
        ''' fires no tick while one runs, so a box that the click brings up would otherwise stay open.
        ''' </summary>
        Private Sub Beantworte(sender As Object, e As EventArgs)
            For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                Dim typ = f.GetType()
                If Not f.Visible OrElse Not gesehen.Add(f) Then Continue For
                If typ.Name = "MessageBoxForm" Then
                    Messages.Add(CStr(typ.GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)))
                    Dim buttons = f.Controls.OfType(Of Button)()
                    Dim b = If(buttons.FirstOrDefault(Function(x) x.DialogResult = Answer), buttons.First())
                    f.BeginInvoke(New MethodInvoker(AddressOf b.PerformClick))
                ElseIf typ.Name = "DialogForm" Then
                    Dim dialog = typ.GetField("owner", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)
                    Dim feld = GetType(FileDialog).GetField("fileNameComboBox", BindingFlags.Instance Or BindingFlags.NonPublic)
                    Dim ok = GetType(FileDialog).GetField("openSaveButton", BindingFlags.Instance Or BindingFlags.NonPublic)
                    f.BeginInvoke(New MethodInvoker(Sub()
                                                        ' The full path is typed, so the folder Mono shows (the one
                                                        ' it remembers, maybe gone since) is not checked.
                                                        CType(dialog, FileDialog).CheckPathExists = False
                                                        CType(feld.GetValue(dialog), ComboBox).Text = FileToOpen
                                                        CType(ok.GetValue(dialog), Button).PerformClick()
                                                    End Sub))
                End If
            Next
        End Sub

        Public Sub OnUi(action As Action)
            OnUi(Function()
                     action()
                     Return True
                 End Function)
        End Sub

        ''' <summary>
        ''' Runs f on the UI thread and returns its result. A UI that has not come back after two minutes fails the
        ''' test, naming the windows still open, and every later call at once.
        ''' </summary>
        Public Function OnUi(Of T)(f As Func(Of T)) As T
            If ui Is Nothing Then StarteUi()
            If haengt IsNot Nothing Then Throw New TimeoutException(haengt)
            Dim ergebnis As T
            Dim fehler As Exception = Nothing
            Dim fertig As New ManualResetEvent(False)
            unbehandelt = Nothing
            ui.Post(Sub()
                        Try
                            ergebnis = f()
                            Application.DoEvents()
                        Catch ex As Exception
                            fehler = ex
                        End Try
                        fertig.Set()
                    End Sub, Nothing)
            If Not fertig.WaitOne(TimeSpan.FromMinutes(2)) Then
                haengt = "UI blocked, open: " & String.Join(", ", Application.OpenForms.Cast(Of Form).Select(Function(x) x.GetType().Name & " '" & x.Text & "'"))
                Throw New TimeoutException(haengt)
            End If
            fehler = If(fehler, unbehandelt)
            If fehler IsNot Nothing Then Throw New TargetInvocationException(fehler.Message, fehler)
            Return ergebnis
        End Function

        ''' <summary>
        ''' Opens the main window as the program's start does, once a run and before a test's first SQL (its load
        ''' creates the tables), with every right granted to the signed-in employee, so that each button shows.
        ''' </summary>
        Private Sub StartProgram()
            If programGestartet Then Return
            programGestartet = True
            OnUi(Sub() My.MyProject.Forms.AbstractMenuForm.Show())
            Exec("INSERT IGNORE INTO `ofMitarbeiter-Rechte` VALUES (1,'Artikel'),(1,'Kunden'),(1,'Buchhaltung'),(1,'Lager'),(1,'Administrator')")
            Aktiviere()
        End Sub

        ''' <summary>
        ''' Raises the main window's Activated, on which it re-reads the rights, as the window manager does when the
        ''' window is activated. Mono's Activate() raises nothing for a window that is active already.
        ''' </summary>
        Private Sub Aktiviere()
            OnUi(Sub() GetType(Form).GetMethod("OnActivated", BindingFlags.Instance Or BindingFlags.NonPublic).
                     Invoke(My.MyProject.Forms.AbstractMenuForm, {EventArgs.Empty}))
        End Sub

        ''' <summary>
        ''' Opens a form with the main window's button, as the signed-in employee with the right does, and returns it.
        ''' </summary>
        Public Function OpenFromMenu(Of T As Form)(recht As String, knopf As Func(Of AbstractMenuForm, Button)) As T
            Exec("INSERT IGNORE INTO `ofMitarbeiter-Rechte` VALUES (1, @p0)", recht)
            Aktiviere()
            Return OnUi(Function()
                            knopf(My.MyProject.Forms.AbstractMenuForm).PerformClick()
                            Return Application.OpenForms.OfType(Of T)().Single()
                        End Function)
        End Function

        Private Function Befehl(sql As String, values() As Object) As MySqlCommand
            StartProgram()
            Dim c As New MySqlCommand(sql, New MySqlConnection(IntraSell_DLL.FunctionsDB.GetConnString()))
            For i = 0 To values.Length - 1
                c.Parameters.AddWithValue("p" & i, values(i))
            Next
            c.Connection.Open()
            Return c
        End Function

        Public Sub Exec(sql As String, ParamArray values() As Object)
            Using c = Befehl(sql, values), conn = c.Connection
                c.ExecuteNonQuery()
            End Using
        End Sub

        Public Function Scalar(sql As String, ParamArray values() As Object) As Object
            Using c = Befehl(sql, values), conn = c.Connection
                Return c.ExecuteScalar()
            End Using
        End Function

        Public Function Query(sql As String, ParamArray values() As Object) As DataTable
            Using c = Befehl(sql, values), conn = c.Connection
                Dim t As New DataTable
                t.Load(c.ExecuteReader())
                Return t
            End Using
        End Function
    End Module
End Namespace
