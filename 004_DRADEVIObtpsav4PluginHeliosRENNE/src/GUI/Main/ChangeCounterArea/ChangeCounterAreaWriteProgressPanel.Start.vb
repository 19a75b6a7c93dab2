Namespace GUI.Main.ChangeCounterArea
    Partial Class ChangeCounterAreaWriteProgressPanel

        ''' <summary>Set once the write has been started (the start timer may fire again meanwhile).</summary>
        Private myStartedByTimer As Boolean

        ''' <summary>
        ''' 処理開始 (start timer): once, stops the start timer, hands the sequence's progress to this
        ''' panel, starts the progress timer and runs the sequence on its own thread; the thread
        ''' reports the end through TaskEnd, which progressByTimer then sees.
        ''' </summary>
        Private Sub startByTimer(ByVal state As Object)
            SyncLock Me
                If myStartedByTimer Then
                    Return
                End If
                myStartedByTimer = True
            End SyncLock
            m_StartTimer.Change(System.Threading.Timeout.Infinite, System.Threading.Timeout.Infinite)
            AddHandler ComExecutable.NextProgress, AddressOf OnNextProgress
            AddHandler ComExecutable.PauseProgress, AddressOf OnPauseProgress
            myThread = New System.Threading.Thread(Sub()
                                                       Try
                                                           ComExecutable.Execute()
                                                       Finally
                                                           TaskEnd()
                                                       End Try
                                                   End Sub)
            myThread.IsBackground = True
            m_ProgressTimer = New System.Threading.Timer(AddressOf progressByTimer, Nothing, 0, TIMER_INTERVAL)
            myThread.Start()
        End Sub

    End Class
End Namespace
