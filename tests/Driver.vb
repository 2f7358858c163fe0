<Assembly: CollectionBehavior(DisableTestParallelization:=True, MaxParallelThreads:=1)>

''' <summary>
''' Drives a shown Form1 as a user does, so that the form's own handlers run.
''' </summary>
Module Driver
    Private shown As Integer

    ''' <summary>
    ''' Shows a new Form1 and closes each message box that it shows, as a user would, counting them.
    ''' </summary>
    Function Opened() As Form1
        Dim form As New Form1()
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick, Sub()
                                    Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(open) open.Modal)
                                    If box IsNot Nothing Then box.Close() : shown += 1
                                End Sub
        AddHandler form.Disposed, Sub() closer.Dispose()
        closer.Start()
        form.Show()
        Return form
    End Function

    Sub Pick(box As ComboBox, text As String)
        box.SelectedIndex = box.Items.IndexOf(text)
    End Sub

    ''' <summary>
    ''' Picks a type, the single-leaf door and the three sizes, in the order of the form.
    ''' </summary>
    Sub Cabinet(form As Form1, type As String, depth As String, height As String, width As String)
        Pick(form.ComboBox7, type)
        Pick(form.ComboBox8, "Одностворчатая")
        Pick(form.ComboBox4, depth)
        Pick(form.ComboBox1, height)
        Pick(form.ComboBox2, width)
    End Sub

    ''' <summary>
    ''' Runs act and returns the number of message boxes that it showed.
    ''' </summary>
    Function Boxes(act As Action) As Integer
        Dim before = shown
        act()
        Return shown - before
    End Function

    Function Items(box As ComboBox) As String()
        Return box.Items.Cast(Of String)().ToArray()
    End Function
End Module
