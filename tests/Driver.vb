<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives a shown Form1 as a user does, so that the form's own handlers run.
''' </summary>
Module Driver
    Function Opened() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    Sub Pick(box As ComboBox, text As String)
        box.SelectedIndex = box.Items.IndexOf(text)
    End Sub

    Function Items(box As ComboBox) As String()
        Return box.Items.Cast(Of String)().ToArray()
    End Function
End Module
