Imports System.Collections.Concurrent
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs every test on one thread, as the program runs on one: the default instances of My.Forms
''' belong to the thread that makes them.
''' </summary>
Friend Module Interfaccia

    Private ReadOnly Lavori As New BlockingCollection(Of Action)

    Private ReadOnly Filo As Thread = Avvia()

    Private Function Avvia() As Thread
        Dim t As New Thread(Sub()
                                For Each lavoro In Lavori.GetConsumingEnumerable()
                                    lavoro()
                                Next
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        Return t
    End Function

    ''' <summary>Starts the program's forms anew, shows the main one and runs the test body.</summary>
    Sub Esegui(corpo As Action)
        Dim errore As ExceptionDispatchInfo = Nothing
        Using fatto As New ManualResetEventSlim()
            Lavori.Add(Sub()
                           Try
                               My.Forms.FrmErrore = Nothing
                               My.Forms.FrmAttenzione = Nothing
                               My.Forms.FrmInfo = Nothing
                               My.Forms.FrmPrincipale = Nothing
                               My.Forms.FrmPrincipale.Show()
                               corpo()
                           Catch ex As Exception
                               errore = ExceptionDispatchInfo.Capture(ex)
                           End Try
                           fatto.Set()
                       End Sub)
            fatto.Wait()
        End Using
        If errore IsNot Nothing Then errore.Throw()
    End Sub

    ''' <summary>
    ''' Presses the button and answers OK, as the user would, to each modal window that it opens;
    ''' returns how many there were.
    ''' </summary>
    Function Premi(pulsante As Button) As Integer
        Dim chiusi = 0
        Using t As New Windows.Forms.Timer With {.Interval = 50}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.Modal Then
                                           f.DialogResult = DialogResult.OK
                                           chiusi += 1
                                           Exit For
                                       End If
                                   Next
                               End Sub
            t.Start()
            pulsante.PerformClick()
        End Using
        Return chiusi
    End Function

End Module
