Imports System.Reflection
Imports System.Threading

''' <summary>
''' Drives the program's forms the way its own code joins them: through the default instances of
''' My.Forms, which belong to the thread that made them. Every test body runs on a thread of its
''' own, so each starts with fresh forms, and in the invariant culture, so numbers read as they
''' are written here.
''' </summary>
Module Ui

    Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim worker As New Thread(Sub()
                                     Try
                                         body()
                                     Catch ex As Exception
                                         failure = ex
                                     Finally
                                         DisposeForms()
                                     End Try
                                 End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.IsBackground = True
        worker.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        worker.Start()
        If Not worker.Join(120000) Then Throw New TimeoutException("The test body did not finish.")
        If failure IsNot Nothing Then Throw New TargetInvocationException(failure.Message, failure)
    End Sub

    ''' <summary>The program's My.Forms object of this thread.</summary>
    Private Function MyForms() As Object
        Dim project As Type = GetType(Form1).Assembly.GetType("ProBio_1._0.My.MyProject")
        Return project.GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(Nothing)
    End Function

    ''' <summary>The default instance the program's code reaches as T (Form4, Form5 ...).</summary>
    Function Program(Of T As Form)() As T
        Dim forms As Object = MyForms()
        Return CType(forms.GetType().GetProperty(GetType(T).Name).GetValue(forms), T)
    End Function

    ''' <summary>Whether the default instance of T exists and is not disposed, without making one.</summary>
    Function Alive(Of T As Form)() As Boolean
        Dim forms As Object = MyForms()
        Dim instance As Form = CType(forms.GetType().GetField("m_" & GetType(T).Name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(forms), Form)
        Return instance IsNot Nothing AndAlso Not instance.IsDisposed
    End Function

    Private Sub DisposeForms()
        Dim forms As Object = MyForms()
        For Each field As FieldInfo In forms.GetType().GetFields(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
            Dim instance As Form = TryCast(field.GetValue(forms), Form)
            If instance IsNot Nothing AndAlso Not instance.IsDisposed Then instance.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' Runs the action, answering each dialog it opens: a message box is read and closed, a file
    ''' dialog gets the given file name and its OK button. Returns the texts of the message boxes.
    ''' </summary>
    Function Answering(ByVal action As Action, Optional ByVal fileName As String = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       Dim kind As Type = open.GetType()
                                       If kind.Name = "MessageBoxForm" Then
                                           texts.Add(CStr(kind.GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(open)))
                                           open.Close()
                                       ElseIf kind.Name = "DialogForm" Then
                                           Dim dialog As Object = kind.GetField("owner", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(open)
                                           Dim hidden As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic
                                           If fileName Is Nothing Then
                                               CType(GetType(FileDialog).GetField("cancelButton", hidden).GetValue(dialog), Button).PerformClick()
                                           Else
                                               CType(GetType(FileDialog).GetField("fileNameComboBox", hidden).GetValue(dialog), ComboBox).Text = fileName
                                               CType(GetType(FileDialog).GetField("openSaveButton", hidden).GetValue(dialog), Button).PerformClick()
                                           End If
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return texts
    End Function

    ''' <summary>Form1.Button1 as the user clicks it: Form4 in the population mode.</summary>
    Function OpenDetailed() As Form4
        Dim start As Form1 = Program(Of Form1)()
        start.Show()
        start.Button1.PerformClick()
        Return Program(Of Form4)()
    End Function

    ''' <summary>The number a result box shows, read back as the program reads its own boxes.</summary>
    Function Num(ByVal box As TextBox) As Double
        Return CDbl(box.Text)
    End Function

End Module
