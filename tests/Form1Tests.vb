' Drives Form1 as the program does: shown (Form1_Load runs), boxes typed into, buttons clicked.
Public Class Form1Tests

    Private Shared Function Box(form As Form, number As Integer) As TextBox
        Return CType(form.Controls("TextBox" & number), TextBox)
    End Function

    Private Shared Sub AssertAllZero(form As Form)
        For number = 1 To 15
            Assert.Equal("0", Box(form, number).Text)
        Next
    End Sub

    ' Clicks Calculate and closes the author's message box from a timer; returns whether one was shown.
    Private Shared Function CalculateClosingMessage(form As Form) As Boolean
        Dim shown = False
        ' The message box is modal, so PerformClick below does not return until it closes; this
        ' timer's Tick still runs on the UI thread through the message box's own loop and closes
        ' it after 200 ms.
        Using closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick,
                Sub()
                    ' ToList takes a snapshot, because closing a form changes
                    ' Application.OpenForms during the loop; any form other than the one under
                    ' test counts as the message.
                    For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                        If open IsNot form Then shown = True : open.Close()
                    Next
                End Sub
            closer.Start()
            CType(form.Controls("Button1"), Button).PerformClick()
        End Using
        Return shown
    End Function

    <Fact>
    Public Sub StartSetsAllBoxesToZero()
        Using form As New Form1()
            ' Show raises Load, which is what sets the boxes, so every test calls it before
            ' touching them.
            form.Show()
            AssertAllZero(form)
        End Using
    End Sub

    <Fact>
    Public Sub CalculateWritesWeightedAverageThenShowsMessage()
        Using form As New Form1()
            form.Show()
            Box(form, 1).Text = "8"
            Box(form, 2).Text = "4"
            Box(form, 3).Text = "6"
            Box(form, 4).Text = "3"
            Assert.True(CalculateClosingMessage(form))
            ' (8×4 + 6×3) / (4 + 3) = 50/7, which is 7.142857 to six places.
            Assert.Equal("7.142857", Box(form, 15).Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClearSetsAllBoxesToZero()
        Using form As New Form1()
            form.Show()
            For number = 1 To 15
                Box(form, number).Text = "5"
            Next
            CType(form.Controls("Button2"), Button).PerformClick()
            AssertAllZero(form)
        End Using
    End Sub

    <Fact>
    Public Sub CalculateWithNoCourseCreditsGivesNaN()
        Using form As New Form1()
            form.Show()
            Box(form, 13).Text = "9"
            CalculateClosingMessage(form)
            ' "NaN" is how a Double zero divided by zero prints.
            Assert.Equal("NaN", Box(form, 15).Text)
        End Using
    End Sub

    <Fact>
    Public Sub CalculateWithEmptyBoxThrows()
        Using form As New Form1()
            form.Show()
            Box(form, 14).Text = ""
            ' VB throws InvalidCastException converting "" to a number; it escapes PerformClick,
            ' and Using still disposes the timer.
            Assert.Throws(Of InvalidCastException)(Function() CalculateClosingMessage(form))
        End Using
    End Sub
End Class
