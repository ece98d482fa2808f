''' <summary>
''' Starts the journal as its Sub Main does (My.MyApplication, splash screen, then Form1) on a
''' thread of its own, and runs test steps on that thread, where the program's forms live.
''' </summary>
Friend Class TheProgram
    Implements IDisposable

    Public Application As Kayak_Journal.My.MyApplication
    Private ReadOnly _thread As Thread
    Private _failure As Exception

    ' The database file that the SQL Server stand-in opens for the program.
    Public Shared ReadOnly Database As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database1.mdf")

    ' The trips now in the database, read through the program's own table adapter.
    Public Shared Function SavedTrips() As Kayak_Journal.Kayak_Journal_DataSet.Kayak_JournalDataTable
        Return New Kayak_Journal.Kayak_Journal_DataSetTableAdapters.Kayak_JournalTableAdapter().GetData()
    End Function

    ' Starts the program on an empty database.
    Public Shared Function OnEmptyDatabase() As TheProgram
        File.Delete(Database)
        Return New TheProgram()
    End Function

    ' whileStarting runs as soon as the program's thread is going, before Form1 is shown, to
    ' answer the dialogs of its start.
    Public Sub New(Optional ByVal whileStarting As Action(Of TheProgram) = Nothing)
        Dim created As New ManualResetEvent(False)
        _thread = New Thread(Sub()
                                 Try
                                     Application = New Kayak_Journal.My.MyApplication()
                                     created.Set()
                                     Application.Run(New String() {})
                                 Catch ex As Exception
                                     _failure = ex
                                     created.Set()
                                 End Try
                             End Sub)
        _thread.SetApartmentState(ApartmentState.STA)
        _thread.IsBackground = True
        _thread.Start()
        created.WaitOne()
        If whileStarting IsNot Nothing Then whileStarting(Me)
        WaitFor(Function()
                    If System.Windows.Forms.Application.OpenForms.OfType(Of Kayak_Journal.SplashScreen1)().Any() Then SawSplashScreen = True
                    Dim main = Application.ApplicationContext.MainForm
                    ' The splash screen closes once Form1's Load has run.
                    Return _failure IsNot Nothing OrElse (SawSplashScreen AndAlso main IsNot Nothing AndAlso main.Visible AndAlso
                        Not System.Windows.Forms.Application.OpenForms.OfType(Of Kayak_Journal.SplashScreen1)().Any())
                End Function, 60)
        If _failure IsNot Nothing Then Throw New Exception("The program did not start", _failure)
    End Sub

    ' Whether the splash screen was seen while the program started.
    Public SawSplashScreen As Boolean

    Public ReadOnly Property Form1 As Kayak_Journal.Form1
        Get
            Return CType(Application.ApplicationContext.MainForm, Kayak_Journal.Form1)
        End Get
    End Property

    ' Runs a step on the program's thread.
    Public Function Run(Of T)(ByVal work As Func(Of T)) As T
        Return CType(Form1.Invoke(work), T)
    End Function

    Public Sub Run(ByVal work As Action)
        Form1.Invoke(work)
    End Sub

    ' Adds a trip with Add new, its boxes and Save Data.
    Public Sub AddTrip(ByVal title As String, ByVal text As String)
        Run(Sub()
                Form1.BindingNavigatorAddNewItem.PerformClick()
                Form1.TitleTextBox.Text = title
                Form1.DateTextBox.Text = "2025-06-14"
                Form1.RichTextBox1.Text = text
                Form1.Kayak_JournalBindingNavigatorSaveItem.PerformClick()
            End Sub)
    End Sub

    ' Picks a file in the open file dialog that a step has opened.
    Public Sub ChooseFile(ByVal fileName As String)
        Dim box As ComboBox = Nothing
        WaitFor(Function()
                    box = System.Windows.Forms.Application.OpenForms.Cast(Of Form)().
                        SelectMany(Function(f) Descendants(f)).OfType(Of ComboBox)().
                        FirstOrDefault(Function(c) c.FindForm() IsNot Form1 AndAlso c.DropDownStyle = ComboBoxStyle.DropDown)
                    Return box IsNot Nothing
                End Function)
        Assert.True(box IsNot Nothing, "No file dialog opened")
        box.Invoke(New Action(Sub() box.Text = fileName))
        Answer("Open")
    End Sub

    ' Starts a step that opens a modal dialog, without waiting for it; Finish waits for it.
    Public Function Begin(ByVal work As Action) As IAsyncResult
        Return Form1.BeginInvoke(work)
    End Function

    Public Sub Finish(ByVal pending As IAsyncResult)
        Form1.EndInvoke(pending)
    End Sub

    ' Waits for an open form with a button of that text, clicks it and gives that form.
    Public Function Answer(ByVal buttonText As String) As Form
        Dim button As Button = Nothing
        WaitFor(Function()
                    button = System.Windows.Forms.Application.OpenForms.Cast(Of Form)().
                        SelectMany(Function(f) Buttons(f)).
                        FirstOrDefault(Function(b) b.Visible AndAlso b.Text.Replace("&", "") = buttonText)
                    Return button IsNot Nothing
                End Function)
        Assert.True(button IsNot Nothing, "No dialog with a " & buttonText & " button opened")
        Dim dialog = button.FindForm()
        button.Invoke(New Action(AddressOf button.PerformClick))
        Return dialog
    End Function

    Private Shared Function Buttons(ByVal parent As Control) As IEnumerable(Of Button)
        Return Descendants(parent).OfType(Of Button)()
    End Function

    Public Shared Function Descendants(ByVal parent As Control) As List(Of Control)
        Dim found As New List(Of Control)
        For Each child As Control In parent.Controls
            found.Add(child)
            found.AddRange(Descendants(child))
        Next
        Return found
    End Function

    ' The form of that type that the program has open, if any.
    Public Function OpenForm(Of T As Form)() As T
        Return Run(Function() System.Windows.Forms.Application.OpenForms.OfType(Of T)().FirstOrDefault())
    End Function

    Public Shared Sub WaitFor(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 20)
        Dim until = DateTime.Now.AddSeconds(seconds)
        While Not condition() AndAlso DateTime.Now < until
            Thread.Sleep(100)
        End While
    End Sub

    Public ReadOnly Property Closed As Boolean
        Get
            Return Not _thread.IsAlive
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        If _thread.IsAlive Then
            Try
                Run(Sub()
                        ' The other windows the test opened are closed first, then the program.
                        For Each other In System.Windows.Forms.Application.OpenForms.Cast(Of Form)().Where(Function(f) f IsNot Form1).ToList()
                            other.Close()
                        Next
                        Form1.Close()
                    End Sub)
            Catch ex As ObjectDisposedException
            Catch ex As InvalidOperationException
            End Try
            _thread.Join(30000)
        End If
    End Sub
End Class
