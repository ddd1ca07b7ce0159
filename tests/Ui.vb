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

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                For Each job In Jobs.GetConsumingEnumerable()
                                    job()
                                Next
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        Return t
    End Function

    ''' <summary>Runs the test body on the forms' thread and passes on what it throws.</summary>
    Public Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim
            Jobs.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>The main form as the application framework makes it, shown, and reset for the test.</summary>
    Public Function Program() As Aero.Aero_1
        Dim main = Aero.My.MyProject.Forms.Aero_1
        If Not main.Visible Then
            main.Show()
        Else
            main.ResetToolStripMenuItem.PerformClick()
        End If
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>
    ''' Runs the action; each modal window it opens is handed to answer (when given) and closed with
    ''' OK. Returns the texts of the windows closed, a message box's text with its caption.
    ''' </summary>
    Public Function Answering(action As Action, Optional answer As Action(Of Form) = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If f.Modal AndAlso f.Visible Then
                                           Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                           seen.Add(If(text Is Nothing, "", CStr(text.GetValue(f)) & " | ") & f.Text)
                                           If answer IsNot Nothing AndAlso text Is Nothing Then answer(f)
                                           f.DialogResult = DialogResult.OK
                                           f.Close()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return seen
    End Function

    ''' <summary>Types text into a box as a user does: focus, the keys' filter, the text, then leaving.</summary>
    Public Sub Type(box As Control, text As String)
        box.Focus()
        box.Text = text
        Leave(box)
    End Sub

    ''' <summary>Raises the box's Leave event as when the user tabs out.</summary>
    Public Sub Leave(box As Control)
        Dim raise = GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        raise.Invoke(box, {EventArgs.Empty})
    End Sub
End Module
