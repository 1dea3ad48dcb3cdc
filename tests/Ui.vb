Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports EmpireDiningShop_ELRIVEX

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the screens on one thread with a message loop, as the program does, and answers the
''' modal dialogs they open in turn, the way a user would: each message box is recorded in Said
''' and answered with the next queued reply, or OK.
''' </summary>
Friend Module Ui
    Friend ReadOnly Said As New List(Of String)
    Private ReadOnly replies As New Queue(Of Action(Of Form))
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private ReadOnly worker As Thread = StartWorker()
    Private ticker As System.Windows.Forms.Timer

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException)
                                ticker = New System.Windows.Forms.Timer With {.Interval = 50}
                                AddHandler ticker.Tick, AddressOf Answer
                                ticker.Start()
                                For Each job In work.GetConsumingEnumerable()
                                    job()
                                Next
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        Return t
    End Function

    ''' <summary>Runs a test's steps on the screens' thread, from a fresh database and no open screen.</summary>
    Sub Run(steps As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Using done As New ManualResetEventSlim()
            work.Add(Sub()
                         Try
                             Reset()
                             steps()
                         Catch ex As Exception
                             failure = ExceptionDispatchInfo.Capture(ex)
                         End Try
                         done.Set()
                     End Sub)
            done.Wait()
        End Using
        failure?.Throw()
    End Sub

    Private Sub Reset()
        For Each open In Application.OpenForms.Cast(Of Form)().ToList()
            open.Dispose()
        Next
        IO.File.Delete("DB_EMPIREDININGSHOP_ELRIVEX.accdb")
        For Each copied In IO.Directory.GetFiles("pictures", "P*.jpg")
            IO.File.Delete(copied)
        Next
        Said.Clear()
        replies.Clear()
        ' THE TEST HOST RUNS FROM THE SDK'S FOLDER, SO Application.StartupPath IS THERE, NOT HERE.
        Dim placeholder = Application.StartupPath & "/pictures/nophoto.jpg"
        If Not IO.File.Exists(placeholder) Then
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(placeholder))
            IO.File.Copy("pictures/nophoto.jpg", placeholder)
        End If
    End Sub

    Function Menu() As frm_mainmenu_elrivex
        Dim screen = Global.EmpireDiningShop_ELRIVEX.My.MyProject.Forms.frm_mainmenu_elrivex
        screen.Show()
        Return screen
    End Function

    ''' <summary>The screen of that type that is open and shown.</summary>
    Function Shown(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Single(Function(f) f.Visible)
    End Function

    ''' <summary>Queues the buttons to press on the next message boxes.</summary>
    Sub Reply(ParamArray buttons As String())
        For Each b In buttons
            replies.Enqueue(Sub(box) box.Controls.OfType(Of Button)().Single(Function(c) c.Text = b).PerformClick())
        Next
    End Sub

    ''' <summary>Queues a file to pick on the next file dialog.</summary>
    Sub PickFile(dialog As FileDialog, path As String)
        replies.Enqueue(Sub(box)
                            Dim field = Function(name As String) GetType(FileDialog).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(dialog)
                            CType(field("fileNameComboBox"), ComboBox).Text = path
                            CType(field("openSaveButton"), Button).PerformClick()
                        End Sub)
    End Sub

    Private Sub Answer(sender As Object, e As EventArgs)
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso f.Visible).ToList()
            Dim text = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If text IsNot Nothing Then Said.Add(CStr(text.GetValue(box)))
            If replies.Count = 0 Then Reply("OK")
            replies.Dequeue()(box)
        Next
    End Sub

    ''' <summary>Clicks a grid's cell, as the mouse does.</summary>
    Sub ClickCell(grid As DataGridView, column As Integer, row As Integer, Optional onContent As Boolean = False)
        grid.CurrentCell = grid(column, row)
        Raise(grid, If(onContent, "OnCellContentClick", "OnCellClick"), New DataGridViewCellEventArgs(column, row))
    End Sub

    ''' <summary>Picks a list's item with the mouse: under Mono a click raises Click, and MouseClick on a ListBox only.</summary>
    Sub ClickItem(list As ListControl, index As Integer)
        list.SelectedIndex = index
        Raise(list, "OnClick", EventArgs.Empty)
        If TypeOf list Is ListBox Then Raise(list, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
    End Sub

    Private Sub Raise(target As Control, handler As String, e As EventArgs)
        target.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    ''' <summary>The values of a grid's column, blank new row left out.</summary>
    Function Column(grid As DataGridView, index As Integer) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(index).Value)).ToList()
    End Function

    ''' <summary>A small one-colour photo, its width telling it apart from the 64 pixels of nophoto.jpg.</summary>
    Sub Photo(path As String, width As Integer)
        Using picture As New Bitmap(width, 8)
            picture.Save(path, Imaging.ImageFormat.Jpeg)
        End Using
    End Sub

    ''' <summary>Reads the database through the program's own query.</summary>
    Function Query(sql As String) As DataTable
        Return mod_globals_elrivex.run_sql_query(sql)
    End Function
End Module
