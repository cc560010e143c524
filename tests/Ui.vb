<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the windows as a user does: opens Form1, answers the message boxes the program
''' raises, and sets the owner name where the device keeps it.
''' </summary>
Module Ui

    Function Open() As Form1
        Dim form As New Form1
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>
    ''' Runs action while a timer closes every message box it opens, and returns their texts.
    ''' </summary>
    Function Messages(ByVal action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In Application.OpenForms.Cast(Of Form).ToList()
                                       If box.GetType().Name = "MessageBoxForm" Then
                                           seen.Add(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                                           box.Close()
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return seen
    End Function

    ''' <summary>
    ''' Runs action with HKCU\ControlPanel\Owner, value Name, set to name, then puts back what was
    ''' there.
    ''' </summary>
    Sub WithOwner(ByVal name As String, ByVal action As Action)
        Using key = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("ControlPanel\Owner")
            Dim before = key.GetValue("Name")
            key.SetValue("Name", name)
            Try
                action()
            Finally
                If before Is Nothing Then key.DeleteValue("Name", False) Else key.SetValue("Name", before)
            End Try
        End Using
    End Sub

End Module
