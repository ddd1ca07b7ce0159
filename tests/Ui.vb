Imports System.Collections.Concurrent
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on one thread that owns every form, as the program's own thread does, and
''' answers the modal windows that a job opens.
''' </summary>
Public Module Ui
    Private ReadOnly Jobs As New BlockingCollection(Of Action)
    Private ReadOnly Worker As Thread = StartWorker()
    Private Seen As New List(Of String)
    Private Answer As Action(Of Form)
    Private AnswerFailure As Exception

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                For Each job In Jobs.GetConsumingEnumerable()
                                    job()
                                Next
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() Run(AddressOf DisposeForms)
        Return t
    End Function

    ' Forms left to the finalizer are disposed off their thread, where Mono's drawing fails.
    Private Sub DisposeForms()
        For Each field In Forms.GetType().GetFields()
            Dim form = TryCast(field.GetValue(Forms), Form)
            If form IsNot Nothing Then form.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Runs the test body on the forms' thread and passes on what it throws. A modal window that the
    ''' body does not expect through Answering is closed and fails the test.
    ''' </summary>
    Public Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim
            Jobs.Add(Sub()
                         ' Posted from another thread, so that the loop of any open window runs it, even a
                         ' window opened while another is being answered.
                         Dim pump As New Control
                         pump.CreateControl()
                         Dim closing As MethodInvoker = AddressOf CloseModalWindows
                         Dim timer As New System.Threading.Timer(Sub()
                                                                     Try
                                                                         pump.BeginInvoke(closing)
                                                                     Catch ex As Exception When pump.IsDisposed
                                                                     End Try
                                                                 End Sub, Nothing, 50, 50)
                         Seen.Clear()
                         AnswerFailure = Nothing
                         Try
                             body()
                             If AnswerFailure IsNot Nothing Then ExceptionDispatchInfo.Capture(AnswerFailure).Throw()
                             If Seen.Count > 0 Then Throw New Xunit.Sdk.XunitException("Unexpected window: " & String.Join("; ", Seen))
                         Catch ex As Exception
                             failure = ex
                         Finally
                             timer.Dispose()
                             pump.Dispose()
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ' A window being answered can open another (a message box), whose own loop runs this again.
    Private ReadOnly InHand As New HashSet(Of Form)

    Private Sub CloseModalWindows()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.Modal AndAlso f.Visible AndAlso InHand.Add(f) Then
                Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Seen.Add(If(text Is Nothing, "", CStr(text.GetValue(f)) & " | ") & f.Text)
                Try
                    If Answer IsNot Nothing AndAlso text Is Nothing Then Answer(f)
                Catch ex As Exception
                    If AnswerFailure Is Nothing Then AnswerFailure = ex
                End Try
                If f.DialogResult = DialogResult.None Then f.DialogResult = DialogResult.OK
                f.Close()
                InHand.Remove(f)
            End If
        Next
    End Sub

    ''' <summary>The program's own forms (My.Forms), which belong to the thread that runs them.</summary>
    Friend ReadOnly Property Forms As Aero.My.MyProject.MyForms
        Get
            Return Aero.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>The main form as the application framework makes it, shown, and reset for the test.</summary>
    Public Function Program() As Aero.Aero_1
        Dim main = Forms.Aero_1
        If Not main.Visible Then
            main.Show()
        Else
            main.ResetToolStripMenuItem.PerformClick()
            ' Reset leaves the Shock tab as it is.
            main.ShockClicker.Checked = False
        End If
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>The program reset, then Use ISA, the altitude and the flight Mach, as a user enters them.</summary>
    Public Function Flying(altitude As String, mach As String) As Aero.Aero_1
        Dim main = Program()
        Click(main.btn_useISA)
        Type(main.Txt_Altitude, altitude)
        main.Radio_FLMach.Checked = True
        Type(main.Txt_Flight_Mach, mach)
        Return main
    End Function

    ''' <summary>
    ''' Runs the action; each modal window it opens is handed to answer (when given) and closed with
    ''' OK. Returns the texts of the windows closed, a message box's text with its caption.
    ''' </summary>
    Public Function Answering(action As Action, Optional answer As Action(Of Form) = Nothing) As List(Of String)
        Dim before = Seen
        Seen = New List(Of String)
        Ui.Answer = answer
        Try
            action()
            Return Seen
        Finally
            Seen = before
            Ui.Answer = Nothing
        End Try
    End Function

    ''' <summary>Types over a box's text as a user does, key by key through its filter, then tabs out of it.</summary>
    Public Sub Type(box As Control, text As String)
        ShowPage(box)
        box.Focus()
        Dim changed = False
        Dim mark As EventHandler = Sub() changed = True
        AddHandler box.TextChanged, mark
        Dim first = True
        For Each key In text
            Dim press As New KeyPressEventArgs(key)
            Raise(box, "OnKeyPress", press)
            If Not press.Handled Then
                Dim before = box.Text
                changed = False
                box.Text = If(first, "", before) & key
                ' Mono's ComboBox can take a text that matches an item without raising TextChanged,
                ' which an edit by keyboard always raises.
                If Not changed AndAlso box.Text <> before Then Raise(box, "OnTextChanged", EventArgs.Empty)
            End If
            first = False
        Next
        RemoveHandler box.TextChanged, mark
        box.FindForm().SelectNextControl(box, True, True, True, True)
    End Sub

    ''' <summary>Clicks a button on its tab page, which the user brings up first.</summary>
    Public Sub Click(button As Button)
        ShowPage(button)
        button.PerformClick()
    End Sub

    ''' <summary>Answers a file dialog: the file name typed in its box, then its Save or Open button.</summary>
    Public Sub ChooseFile(dialog As Form, file As String)
        Dim all = Descendants(dialog).ToList()
        all.First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso Not c.Text.Contains("(*.")).Text = file
        all.OfType(Of Button)().First(Function(b) {"Save", "Open"}.Contains(b.Text.Replace("&", ""))).PerformClick()
    End Sub

    ''' <summary>Answers a dialog with its Cancel button.</summary>
    Public Sub Cancel(dialog As Form)
        Descendants(dialog).OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Cancel").PerformClick()
    End Sub

    Private Iterator Function Descendants(parent As Control) As IEnumerable(Of Control)
        For Each child As Control In parent.Controls
            Yield child
            For Each grandchild In Descendants(child)
                Yield grandchild
            Next
        Next
    End Function

    Private Sub ShowPage(item As Control)
        Dim page = item.Parent
        While page IsNot Nothing AndAlso TypeOf page IsNot TabPage
            page = page.Parent
        End While
        If page IsNot Nothing Then CType(page.Parent, TabControl).SelectedTab = CType(page, TabPage)
    End Sub

    ''' <summary>Raises a control's event through its protected On... method, as Windows does.</summary>
    Public Sub Raise(target As Object, method As String, args As EventArgs)
        target.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance,
                                   Nothing, {args.GetType()}, Nothing).Invoke(target, {args})
    End Sub

    ''' <summary>The number a box shows.</summary>
    Public Function Num(box As Control) As Double
        Return CDbl(box.Text)
    End Function
End Module
