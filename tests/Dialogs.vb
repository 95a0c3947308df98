<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on one UI thread, where a Timer answers the forms' modal dialogs: it records
''' what a MessageBox says and closes it, and types the next answer into an InputBox.
''' </summary>
Friend Module Dialogs
    Friend ReadOnly Said As New List(Of String)
    Friend ReadOnly Answers As New Queue(Of String)

    ' The program's default form instances, as My.Forms gives them inside the program.
    Friend ReadOnly Property Forms As Global.GamesHub.My.MyProject.MyForms
        Get
            Return Global.GamesHub.My.MyProject.Forms
        End Get
    End Property

    Private ReadOnly work As New Concurrent.BlockingCollection(Of Action)
    Private WithEvents watcher As Timer

    Sub New()
        ' The forms load their pictures from Application.StartupPath, the test host's folder here:
        ' the placeholders that the build copies beside the tests go there while they run.
        For Each picture In {"rock.jpg", "paper.jpg", "scissors.jpg", "smile.png", "drop.png", "frown.png"}
            Dim target = IO.Path.Combine(Application.StartupPath, picture)
            If Not IO.File.Exists(target) Then
                IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, picture), target)
                AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() IO.File.Delete(target)
            End If
        Next
        Dim ui As New Threading.Thread(
            Sub()
                watcher = New Timer With {.Interval = 20, .Enabled = True}
                For Each job In work.GetConsumingEnumerable()
                    job()
                Next
            End Sub)
        ui.IsBackground = True
        ui.SetApartmentState(Threading.ApartmentState.STA)
        ui.Start()
    End Sub

    Friend Sub OnUi(test As Action)
        Dim failure As Exception = Nothing
        Using done As New Threading.ManualResetEventSlim()
            work.Add(Sub()
                         Said.Clear()
                         Answers.Clear()
                         Try
                             test()
                         Catch ex As Exception
                             failure = ex
                         End Try
                         done.Set()
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Private Sub watcher_Tick(sender As Object, e As EventArgs) Handles watcher.Tick
        For Each open As Form In Application.OpenForms
            If open.Modal Then
                Dim box = open.Controls.OfType(Of TextBox).FirstOrDefault()
                If box Is Nothing Then
                    ' Mono's MessageBox form paints its text itself and keeps it in this field.
                    Said.Add(open.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(open))
                    open.Close()
                Else
                    box.Text = If(Answers.Count > 0, Answers.Dequeue(), "")
                    CType(open.AcceptButton, Button).PerformClick()
                End If
                Exit Sub
            End If
        Next
    End Sub
End Module
