''' <summary>
''' Builds one alarm record and one temperature record with sample readings and writes each control
''' name and reading into four labels. It then copies the coordinates stored on an icon and on each
''' label onto its control and prints where each ended up. The chan2temp and s2temp labels get
''' fields this code never sets, so they show those fields' default caption text.
''' </summary>
Module Program
    Sub Main()
        Dim alarm As New jouleAlarm
        alarm.controlname = "Cold Room"
        alarm.chan1temp = "3.8"

        Dim temp As New jouleTemp
        temp.controlname = "Freezer"
        temp.s1temp = "-19.6"

        Dim labels() As screenLabel = {
            New screenLabel With {.datatype = "chan1temp", .locationX = 20, .locationY = 10},
            New screenLabel With {.datatype = "chan2temp", .locationX = 20, .locationY = 40},
            New screenLabel With {.datatype = "s1temp", .locationX = 200, .locationY = 10},
            New screenLabel With {.datatype = "s2temp", .locationX = 200, .locationY = 40}}
        labels(0).label.Text = alarm.controlname & ": " & alarm.chan1temp
        ' No chan2temp value is assigned above, so this label shows the field's default caption.
        labels(1).label.Text = alarm.controlname & ": " & alarm.chan2temp
        labels(2).label.Text = temp.controlname & ": " & temp.s1temp
        labels(3).label.Text = temp.controlname & ": " & temp.s2temp

        Dim icon As New screenIcon With {.locationX = 5, .locationY = 10}
        ' Setting locationX and locationY does not move the control, so the stored coordinates are
        ' copied onto its Location here.
        icon.icon.Location = New Drawing.Point(icon.locationX, icon.locationY)
        Console.WriteLine("icon at " & icon.icon.Location.ToString())

        For Each item In labels
            ' Same copy as for the icon; without it every label stays at its initial Location.
            item.label.Location = New Drawing.Point(item.locationX, item.locationY)
            Console.WriteLine(item.datatype & " label shows """ & item.label.Text & """ at " & item.label.Location.ToString())
        Next
    End Sub
End Module
