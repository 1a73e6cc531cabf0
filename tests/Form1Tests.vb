Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Each test opens Form1 as the program does, fills its boxes and clicks its buttons.
''' </summary>
Public Class Form1Tests
    ''' <summary>
    ''' Types a power, clicks Button9 and returns RichTextBox2, so each query test reads only what
    ''' that click wrote.
    ''' </summary>
    Private Shared Function Query(form As Form1, power As String) As String
        form.txtInputPa.Text = power
        form.Button9.PerformClick()
        Return form.RichTextBox2.Text
    End Function

    Private Shared Function Lines(text As String) As String()
        ' Normalises CRLF to LF before splitting, so indexes match whichever line ending the box
        ' uses; a trailing newline leaves an empty last element.
        Return text.Replace(vbCrLf, vbLf).Split(CChar(vbLf))
    End Function

    <Fact>
    Public Sub CalculateWithDefaultsListsTheBandOfTheRequiredPower()
        Using form As New Form1()
            form.Show()
            ' Button8 works from the form's defaults and also writes the required power back into
            ' txtInputPa, which the last assertion checks.
            form.Button8.PerformClick()
            Dim shown = Lines(form.RichTextBox2.Text)
            Assert.Equal("泵轴功率:Pa ＝38.8(kw)  ★ ", shown(0))
            Assert.Equal("必须功率:Par =44.6(kw)  ★", shown(1))
            Assert.Equal("选择电机: ", shown(2))
            Assert.Equal("Y225M-2/45，310kg，815mm", shown(3))
            Assert.Equal("44.6", form.txtInputPa.Text)
        End Using
    End Sub

    <Fact>
    Public Sub QueryListsTheMotorsOfTheTypedPower()
        Using form As New Form1()
            form.Show()
            Dim shown = Lines(Query(form, "55kw"))
            Assert.Equal("电机: ", shown(0))
            Assert.Equal("Y250M-2/55，400kg，930mm", shown(1))
            ' Index 5 is the sixth line, a later motor of the same 55 kW band.
            Assert.Equal("Y315M-10/55，kg，1340mm", shown(5))
        End Using
    End Sub

    <Fact>
    Public Sub PowerOnABandEdgeTakesTheSmallerBand()
        Using form As New Form1()
            form.Show()
            ' 1.1 sits on the edge of two bands; the expected line is the smaller band's motor.
            Assert.Equal("Y802-2/1.1，16kg,290mm", Lines(Query(form, "1.1"))(1))
        End Using
    End Sub

    <Fact>
    Public Sub PowerInNoBandShowsTheMessageAndEmptiesTheList()
        Using form As New Form1()
            form.Show()
            ' Fills the list first, so the later assertion proves the out-of-band query empties it
            ' down to its header.
            Query(form, "55")
            Dim caption As String = Nothing
            ' The message blocks PerformClick, and this timer's ticks still run under its modal
            ' loop, closing it so Query can return.
            Using closer As New Timer With {.Interval = 200}
                AddHandler closer.Tick,
                    Sub()
                        ' The newest open form is taken to be the message; Form1 itself is skipped
                        ' if a tick comes before the message opens.
                        Dim box = Application.OpenForms(Application.OpenForms.Count - 1)
                        If box IsNot form Then
                            caption = box.Text
                            box.Close()
                        End If
                    End Sub
                closer.Start()
                Assert.Equal("电机: ", Query(form, "1601"))
            End Using
            ' The caption saved by the tick shows the message really appeared.
            Assert.Equal("calredor", caption)
        End Using
    End Sub
End Class
