Imports System.Runtime.ExceptionServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on a thread of its own, as Windows Forms wants, with the program's default form
''' instances, and answers the modal dialogs that the program opens.
''' </summary>
Module UI

    Private failure As Exception

    ''' <summary>
    ''' Mono's own start: the program looks for its Resources beside Application.ExecutablePath, which
    ''' is the first of Mono's main arguments.
    ''' </summary>
    <Runtime.InteropServices.DllImport("__Internal")>
    Private Function mono_runtime_set_main_args(argc As Integer, argv As String()) As Integer
    End Function

    Public ReadOnly Property Design As Form1
        Get
            Return LorvaNor.My.MyProject.Forms.Form1
        End Get
    End Property

    Public ReadOnly Property Welcome As Form2
        Get
            Return LorvaNor.My.MyProject.Forms.Form2
        End Get
    End Property

    Public ReadOnly Property Graph As Form3
        Get
            Return LorvaNor.My.MyProject.Forms.Form3
        End Get
    End Property

    ''' <summary>
    ''' Runs body on a new STA thread with no braces loaded, then closes every window it left open.
    ''' </summary>
    Public Sub Run(body As Action)
        failure = Nothing
        mono_runtime_set_main_args(1, {IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LorvaNor.exe")})
        Dim thread As New Threading.Thread(
            Sub()
                AddHandler Application.ThreadException, Sub(sender, e) failure = If(failure, e.Exception)
                Try
                    Lista_riostras.Clear()
                    body()
                Catch ex As Exception
                    failure = If(failure, ex)
                Finally
                    For Each window In Application.OpenForms.Cast(Of Form).ToList()
                        window.Dispose()
                    Next
                End Try
            End Sub) With {.IsBackground = True}
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        If Not thread.Join(TimeSpan.FromMinutes(2)) Then failure = New TimeoutException("The test's window did not close.")
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' Once the program shows a window that is not its own (a message box or a file dialog), hands
    ''' it to answer.
    ''' </summary>
    Public Sub OnDialog(answer As Action(Of Form))
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType().Assembly IsNot GetType(Form1).Assembly)
                If dialog Is Nothing Then Return
                timer.Dispose()
                Try
                    answer(dialog)
                Catch ex As Exception
                    failure = If(failure, ex)
                    dialog.Close()
                End Try
            End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' Types path into a file dialog's File name box and accepts it.
    ''' </summary>
    Public Sub ChooseFile(dialog As Form, path As String)
        Dim boxes = dialog.Controls.OfType(Of ComboBox)()
        boxes.First(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown).Text = path
        CType(dialog.AcceptButton, Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Cancels a file dialog.
    ''' </summary>
    Public Sub Cancel(dialog As Form)
        CType(dialog.CancelButton, Button).PerformClick()
    End Sub

    ''' <summary>
    ''' The text of a message box, which then closes.
    ''' </summary>
    Public Function Dismiss(box As Form) As String
        Dim text = box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
        box.Close()
        Return CStr(text)
    End Function

    ''' <summary>
    ''' Shows the design window and types a brace into it: H 3000, L 4000, E 200000, LB 4000,
    ''' strain 0.02, λ1 0.1, λ2 0.05, Ae1 12000, Ae2 4000, Ap 2000 and αc 3, with the given ID and Fysc.
    ''' </summary>
    Public Sub TypeBrace(id As String, Optional fysc As String = "350")
        Design.Show()
        With Design
            .T_ID.Text = id
            .T_Altura.Text = "3000"
            .T_Longitud.Text = "4000"
            .T_Elasticidad.Text = "200000"
            .T_Lb.Text = "4000"
            .Cb_Def_unit.Text = "0.02000"
            .T_Delta_1.Text = "0.1"
            .T_Delta_2.Text = "0.05"
            .T_Ae_1.Text = "12000"
            .T_Ae_2.Text = "4000"
            .T_Aep.Text = "2000"
            .T_Fysc.Text = fysc
            .T_alpha_c.Text = "3"
        End With
    End Sub

    ''' <summary>
    ''' Types a brace and clicks Calculate.
    ''' </summary>
    Public Sub Calculate(id As String, Optional fysc As String = "350")
        TypeBrace(id, fysc)
        Design.Button1.PerformClick()
    End Sub

End Module
