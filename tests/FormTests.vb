''' <summary>
''' Two xUnit tests each open a form, click its button1 and check the outcome: one checks that
''' TextAlign moves from MiddleCenter to MiddleLeft, the other sets PROCESSOR_IDENTIFIER and
''' captures the text of the message box the click opens.
''' </summary>
Public Class FormTests

    <Fact>
    Public Sub AlignLeftMovesTheButtonTextToTheLeft()
        Using form As New TButton_text_alignment.FormButtonTextAlignment()
            form.Show()
            Dim button = CType(form.Controls("button1"), Button)
            Assert.Equal(ContentAlignment.MiddleCenter, button.TextAlign)
            button.PerformClick()
            Assert.Equal(ContentAlignment.MiddleLeft, button.TextAlign)
        End Using
    End Sub

    <Fact>
    Public Sub GetProcessorTypeShowsTheProcessorIdentifier()
        ' Set before the click so the form has a known value to show.
        Environment.SetEnvironmentVariable("PROCESSOR_IDENTIFIER", "Test64 Family 6, TestVendor")
        Dim shown As String = Nothing
        Using form As New Get_processor_type.FormGetProcessorType(), timer As New Timer With {.Interval = 100}
            ' The box is modal: the timer runs inside its loop, reads its message and closes it.
            AddHandler timer.Tick,
                Sub()
                    For Each open As Form In Application.OpenForms
                        If open.GetType().Name = "MessageBoxForm" Then
                            timer.Stop()
                            ' The box's text is read by reflection through a non-public framework
                            ' property.
                            shown = open.GetType().GetProperty("UIAMessage", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(open)
                            open.Close()
                            Exit For
                        End If
                    Next
                End Sub
            form.Show()
            timer.Start()
            CType(form.Controls("button1"), Button).PerformClick()
        End Using
        ' If no box appears, shown stays Nothing and this fails.
        Assert.Equal("Test64 Family 6, TestVendor", shown)
    End Sub
End Class
