Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms as a user does: menu items clicked, boxes typed into, and each
''' file dialog or message box that opens answered from the test.
''' </summary>
Module Ui
    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>
    ''' Runs a test on a new STA thread, which gets its own default form instances, with the shared
    ''' state reset to that of a fresh start. Forms left open and the files written are removed
    ''' afterwards.
    ''' </summary>
    Sub OnUiThread(body As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Threading.Thread(
            Sub()
                Try
                    For Each field In GetType(Master).GetFields()
                        If field.FieldType.IsArray Then
                            Dim values = CType(field.GetValue(Nothing), Array)
                            Array.Clear(values, 0, values.Length)
                        ElseIf field.FieldType.IsValueType Then
                            field.SetValue(Nothing, Activator.CreateInstance(field.FieldType))
                        End If
                    Next
                    FieldFile = "" : Units = "English"
                    body()
                Catch ex As Exception
                    failure = ex
                Finally
                    For Each form As Form In Application.OpenForms.Cast(Of Form).ToArray()
                        form.Dispose()
                    Next
                    If IO.Directory.Exists(Scratch) Then IO.Directory.Delete(Scratch, True)
                End Try
            End Sub)
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Shows the main window, as the start does, and returns it.</summary>
    Function Start() As MainForm
        Screens.MainForm.Show()
        Return Screens.MainForm
    End Function

    ''' <summary>The default form instances of this thread, those that the program itself uses.</summary>
    ReadOnly Property Screens As Global.Ramp_Mobile_Analysis.My.MyProject.MyForms
        Get
            Return Global.Ramp_Mobile_Analysis.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Clicks a menu item or button. Each file dialog that opens gets the next of paths and each
    ''' message box is answered OK. Returns the messages shown, in order.
    ''' </summary>
    Function Click(item As Object, ParamArray paths() As String) As List(Of String)
        Dim messages As New List(Of String)
        Dim answers As New Queue(Of String)(paths)
        Using timer As New Timer With {.Interval = 20}
            AddHandler timer.Tick, Sub() Answer(answers, messages)
            timer.Start()
            item.PerformClick()
        End Using
        Assert.Empty(answers)
        Return messages
    End Function

    Private Sub Answer(answers As Queue(Of String), messages As List(Of String))
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToArray()
            If Not form.Visible Then Continue For
            Dim kind = form.GetType()
            If kind.Name = "MessageBoxForm" Then
                messages.Add(CStr(kind.GetField("msgbox_text", Hidden).GetValue(form)))
                form.DialogResult = DialogResult.OK
            ElseIf kind.Name = "DialogForm" Then
                Dim dialog = kind.GetField("owner", Hidden).GetValue(form)
                CType(GetType(FileDialog).GetField("fileNameComboBox", Hidden).GetValue(dialog), ComboBox).Text = answers.Dequeue()
                CType(GetType(FileDialog).GetField("openSaveButton", Hidden).GetValue(dialog), Button).PerformClick()
            End If
        Next
    End Sub

    ''' <summary>Writes lines to a new file in a fresh temporary folder and returns its path.</summary>
    Function WriteFile(name As String, ParamArray lines() As String) As String
        Dim path = NewPath(name)
        IO.File.WriteAllLines(path, lines)
        Return path
    End Function

    Private ReadOnly Scratch As String = IO.Path.Combine(IO.Path.GetTempPath(), "RampMobileAnalysis.Tests")

    ''' <summary>A path in a fresh temporary folder, for a file that the program writes.</summary>
    Function NewPath(name As String) As String
        Dim folder = IO.Path.Combine(Scratch, Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        Return IO.Path.Combine(folder, name)
    End Function
End Module
