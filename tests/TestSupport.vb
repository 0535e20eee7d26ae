''' <summary>
''' Answers the program's modal message box while an action runs, and keeps what it said.
''' </summary>
Public Module TestSupport

    Public Function AnswerDialogs(ByVal answer As DialogResult, ByVal action As Action) As List(Of String)
        Dim said As New List(Of String)
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
                                           Dim box As BullsHitConverter.dlgMsgBox = TryCast(form, BullsHitConverter.dlgMsgBox)
                                           If box IsNot Nothing AndAlso box.Visible Then
                                               said.Add(box.MsgContent.Text)
                                               box.DialogResult = answer
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return said
    End Function

End Module
