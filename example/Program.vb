''' <summary>
''' The host's part: a Form with one InteropVideoToolstrip, each argument added as a recent video,
''' and every event of the control written to standard output, one line each.
''' </summary>
Module Program

    Sub Main(ByVal args As String())
        Dim form As New Form With {.Text = "InteropVideoToolstrip", .ClientSize = New Size(519, 31)}
        Dim toolstrip As New InteropVideoToolstrip With {.Dock = DockStyle.Fill}
        form.Controls.Add(toolstrip)
        For Each fileName As String In args
            toolstrip.AddMenuItem(fileName)
        Next

        AddHandler toolstrip.ButtonClicked, Sub(name) Report("ButtonClicked " & name)
        AddHandler toolstrip.OpenButtonClicked, Sub() Report("OpenButtonClicked")
        AddHandler toolstrip.OpenDropDownClicked, Sub(name, index) Report("OpenDropDownClicked " & name & " " & index)
        AddHandler toolstrip.AudioDropDownClicked, Sub(name, index) Report("AudioDropDownClicked " & name & " " & index)
        AddHandler toolstrip.PlayBackSpeedChange, Sub(speed) Report("PlayBackSpeedChange " & speed)
        AddHandler toolstrip.AudioChannelChange, Sub(channel) Report("AudioChannelChange " & channel)
        AddHandler toolstrip.Click, Sub() Report("Click")
        AddHandler toolstrip.DblClick, Sub() Report("DblClick")

        Application.Run(form)
    End Sub

    Private Sub Report(ByVal line As String)
        Console.WriteLine(line)
        Console.Out.Flush()
    End Sub

End Module
