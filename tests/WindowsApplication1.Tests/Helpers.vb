<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Hosts the service stand-in once, at the program's own endpoint, keeping what it prints, and
''' catches the modal forms that the program opens.
''' </summary>
Module Helpers
    Public ReadOnly StandInLog As New StringWriter()
    Private host As ServiceModel.ServiceHost

    Public Sub StartStandIn()
        If host IsNot Nothing Then Return
        Console.SetOut(TextWriter.Synchronized(StandInLog))
        host = ServiceStub.Service.Start(New ServiceClient().Endpoint.Address.Uri.ToString(), ConstLoginName, ConstPassword)
    End Sub

    ''' <summary>Stops the stand-in, so that the service can't be reached until the next StartStandIn.</summary>
    Public Sub StopStandIn()
        If host IsNot Nothing Then host.Close()
        host = Nothing
    End Sub

    ''' <summary>
    ''' Runs action; each modal form it opens goes to onOpen, is closed, and is returned in order. Forms
    ''' install no synchronization context, as at the program's start (My Project\Application.Designer.vb).
    ''' </summary>
    Public Function Dialogs(ByVal action As Action, Optional ByVal onOpen As Action(Of Form) = Nothing) As List(Of Form)
        WindowsFormsSynchronizationContext.AutoInstall = False
        Dim opened As New List(Of Form)
        Using timer As New Timer With {.Interval = 300}
            AddHandler timer.Tick,
                Sub()
                    Dim form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso Not opened.Contains(f))
                    If form Is Nothing Then Return
                    opened.Add(form)
                    If onOpen IsNot Nothing Then onOpen(form)
                    form.Close()
                End Sub
            timer.Start()
            action()
        End Using
        Return opened
    End Function

    ''' <summary>The text of a message box, which Mono keeps in a field of its own form.</summary>
    Public Function MessageText(ByVal box As Form) As String
        Return CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
    End Function
End Module
