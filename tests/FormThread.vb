''' <summary>
''' Runs a test on a thread of its own with that thread's default instance of mainform, as the
''' program does, and answers every message box that the handlers show.
''' </summary>
Module FormThread
    ''' <summary>The texts of the message boxes answered while the last body ran.</summary>
    Public Mesajlar As New List(Of String)

    Public Sub Calistir(govde As Action(Of WinnerToQnbEfinans.mainform))
        Dim hata As Exception = Nothing
        Dim t As New Threading.Thread(
            Sub()
                Try
                    Mesajlar.Clear()
                    Dim zamanlayici As New Timer With {.Interval = 100}
                    AddHandler zamanlayici.Tick, AddressOf MesajlariYanitla
                    zamanlayici.Start()
                    Dim form = WinnerToQnbEfinans.My.MyProject.Forms.mainform
                    form.Show()
                    Application.DoEvents()
                    govde(form)
                    form.Close()
                    form.Dispose()
                    zamanlayici.Dispose()
                Catch ex As Exception
                    hata = ex
                End Try
            End Sub)
        t.SetApartmentState(Threading.ApartmentState.STA)
        t.Start()
        t.Join()
        If hata IsNot Nothing Then Throw New Exception(hata.ToString)
    End Sub

    Private Sub MesajlariYanitla(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            If f.GetType.Name = "MessageBoxForm" Then
                Dim alan = f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Mesajlar.Add(If(alan Is Nothing, f.Text, CStr(alan.GetValue(f))))
                f.Close()
            End If
        Next
    End Sub

    ''' <summary>Raises a control's protected event method, as the window does for a user.</summary>
    Public Sub Tetikle(kontrol As Control, olay As String)
        kontrol.GetType.GetMethod(olay, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(kontrol, New Object() {EventArgs.Empty})
    End Sub
End Module
