Imports System.IO
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs a test as the program runs: on a thread of its own, whose default form instances
''' (Form1, Form7, ...) start new, on a database made anew from paie.sql, with no employee photo
''' left from another test, and with the message boxes it opens answered and read.
''' </summary>
Public Module Screens

    <ThreadStatic> Private pending As Queue(Of DialogResult)
    <ThreadStatic> Private shown As List(Of String)

    ''' <summary>The program's default form instances on the calling thread.</summary>
    Friend ReadOnly Property Forms As Global.paie.My.MyProject.MyForms
        Get
            Return Global.paie.My.MyProject.Forms
        End Get
    End Property

    Public Sub OnScreen(ByVal test As Action)
        File.Delete(Path.Combine(Application.StartupPath, "paie.mdb"))
        For Each photo As String In Directory.GetFiles(Path.Combine(Application.StartupPath, "photo")).Where(Function(f) Path.GetFileName(f) <> "vide.jpg")
            File.Delete(photo)
        Next
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim ui As New Thread(
            Sub()
                pending = New Queue(Of DialogResult)
                shown = New List(Of String)
                Dim answerer As New System.Windows.Forms.Timer With {.Interval = 20}
                AddHandler answerer.Tick, AddressOf Answer
                answerer.Start()
                ' An exception in a handler that the message loop runs fails the test as well.
                Dim unhandled As Threading.ThreadExceptionEventHandler = Sub(sender, e) If failure Is Nothing Then failure = ExceptionDispatchInfo.Capture(e.Exception)
                AddHandler Application.ThreadException, unhandled
                Try
                    test()
                Catch ex As Exception
                    failure = ExceptionDispatchInfo.Capture(ex)
                Finally
                    RemoveHandler Application.ThreadException, unhandled
                    answerer.Dispose()
                    For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        form.Dispose()
                    Next
                End Try
            End Sub)
        ui.SetApartmentState(ApartmentState.STA)
        ui.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        ui.Start()
        If Not ui.Join(TimeSpan.FromSeconds(60)) Then Throw New TimeoutException("The screen did not answer within a minute.")
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>
    ''' Answers an open message box with the next answer queued, OK when none is, and keeps its text.
    ''' </summary>
    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs)
        For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso f.Visible).ToList()
            shown.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
            box.DialogResult = If(pending.Count > 0, pending.Dequeue(), DialogResult.OK)
        Next
    End Sub

    ''' <summary>
    ''' Does the action, answering the message boxes it opens in the order given, and returns the
    ''' messages they showed.
    ''' </summary>
    Public Function Answering(ByVal action As Action, ParamArray answers() As DialogResult) As List(Of String)
        shown.Clear()
        For Each answer As DialogResult In answers
            pending.Enqueue(answer)
        Next
        action()
        Return shown.ToList()
    End Function

    ''' <summary>A click on a grid's row, as a user clicks it.</summary>
    Public Sub ClickRow(ByVal grid As DataGridView, ByVal row As Integer)
        Dim args As New DataGridViewCellMouseEventArgs(1, row, 1, 1, New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
        GetType(DataGridView).GetMethod("OnCellMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {args})
    End Sub

    ''' <summary>The texts a control and its children show.</summary>
    Public Function Texts(ByVal control As Control) As List(Of String)
        Dim all As New List(Of String) From {control.Text}
        For Each child As Control In control.Controls
            all.AddRange(Texts(child))
        Next
        Return all
    End Function

    ''' <summary>
    ''' An adapter of the program's OleDb classes on its database. They bear System.Data's names,
    ''' so they are reached through the program's assembly.
    ''' </summary>
    Public Function Adapter(ByVal sql As String) As Object
        Dim program As Assembly = GetType(Form7).Assembly
        Dim connection As Object = Activator.CreateInstance(program.GetType("System.Data.OleDb.OleDbConnection"), "Data Source=" & Application.StartupPath & "\paie.mdb")
        Return Activator.CreateInstance(program.GetType("System.Data.OleDb.OleDbDataAdapter"), sql, connection)
    End Function

    ''' <summary>The rows that a query gives on the program's database.</summary>
    Public Function Query(ByVal sql As String) As DataTable
        Dim ds As New DataSet
        Adapter(sql).Fill(ds, "rows")
        Return ds.Tables(0)
    End Function

    ''' <summary>
    ''' Stores employee 1, an administration attaché at echelon 3 heading an office, with the pay
    ''' that Form2 works out for that grade, and a photo of 37 by 41 pixels.
    ''' </summary>
    Public Sub StoreEmployee()
        Dim adapter As New DataSet1TableAdapters.tb1TableAdapter()
        adapter.Insert(1, "بن علي", "أحمد", "BENALI", "AHMED", "وهران", "12/03/1985", "موظف مرسم", "متــــزوج", "2", "0012345678",
                       "01/09/2010", "", "850312001234", "حي النصر", "الإدارة العامة", "ملحقو الإدارة", "ملحق إدارة", 8, 379,
                       "رئيس مكتب", 2500, 17055, 0, 3, 2565, 0, 0, 0, 0, 3924, 0, 0, 0, 0, 0, 0, 0,
                       26044, 2343.6, 1644, 22056.4, 17658, 1589.4, 1606.86, 14461.74, 1, 30, 0, 0, 20, 0, 0, 0, 0, 0, 0)
        Using photo As New Bitmap(37, 41)
            photo.Save(Path.Combine(Application.StartupPath, "photo", "1.jpg"), Imaging.ImageFormat.Jpeg)
        End Using
    End Sub

    ''' <summary>Form7 shown after the login.</summary>
    Public Sub LogIn()
        Forms.Form1.Show()
        Forms.Form1.pass.Text = "2013"
        Forms.Form1.Button1.PerformClick()
    End Sub

    ''' <summary>Form7 shown after the login, with employee 1 clicked in its grid.</summary>
    Public Sub SelectEmployee()
        LogIn()
        ClickRow(Forms.Form7.DataGridView1, 0)
    End Sub
End Module
