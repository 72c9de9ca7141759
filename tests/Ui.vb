''' <summary>
''' Runs test bodies the way the program runs: on a UI thread of their own, with fresh My.Forms
''' default instances (they are kept per thread), and answers the message boxes the handlers show.
''' </summary>
Module Ui

    Friend ReadOnly Property Forms As GW2Calc.My.MyProject.MyForms
        Get
            Return GW2Calc.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Runs body on a new STA thread and closes every form it left open.</summary>
    Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim worker As New Thread(
            Sub()
                Try
                    body()
                Catch ex As Exception
                    failure = ex
                Finally
                    For Each leftOpen As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        leftOpen.Dispose()
                    Next
                End Try
            End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        worker.Join()
        If failure IsNot Nothing Then
            Throw New Exception(failure.Message, failure)
        End If
    End Sub

    ''' <summary>What the last Click's message boxes said, also when its handler threw.</summary>
    Friend LastShown As List(Of String)

    ''' <summary>
    ''' Clicks a button or menu item (or runs an action) and closes each message box that its handler shows
    ''' with the given answer; returns the texts of those message boxes.
    ''' </summary>
    Function Click(ByVal target As Object, Optional ByVal answer As DialogResult = DialogResult.OK) As List(Of String)
        Dim shown As New List(Of String)
        LastShown = shown
        Using closer As New System.Windows.Forms.Timer With {.Interval = 50}
            AddHandler closer.Tick,
                Sub()
                    For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso f.Visible).ToList()
                        shown.Add(MessageText(box))
                        box.DialogResult = answer
                    Next
                End Sub
            closer.Start()
            If TypeOf target Is Action Then CType(target, Action)() Else target.PerformClick()
        End Using
        Return shown
    End Function

    ''' <summary>Mono's message box keeps its text in a private field.</summary>
    Private Function MessageText(ByVal box As Form) As String
        Return CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
    End Function

End Module
