' Plain data classes with only public fields and no methods, so nothing here checks or converts
' values; all reading and updating happens elsewhere. The two controller classes keep every
' reading and status as a String, and their defaults are caption text such as "Chan 1 Temp" rather
' than measured values. The two screen classes pair a url and position with a Windows Forms
' control created for each instance, and setting gathers layout and label-font options, many of
' them kept as text.
Imports System
''' <summary>
''' Each of the eight channels gets four parallel fields (name, temp, status, last alarm) numbered
''' in their names, plus one humidity triple, so adding a channel means adding all four.
''' </summary>
Public Class jouleAlarm
    ''' <summary>
    ''' Starts False on every new instance, as the deleteme fields of the other classes here do.
    ''' </summary>
    Public deleteme As Boolean = False
    Public url As String
    Public selectindex As Integer
    Public getresult_txt As String
    Public getdesc_txt As String
    Public controltype As String = "JouleAlarm"
    ''' <summary>
    ''' controlmac starts as an empty string, while url, with no initialiser, starts as Nothing.
    ''' </summary>
    Public controlmac As String = ""
    Public softwareversion As String = "JouleAlarm"
    Public controlname As String = "Control Name"
    Public chan1name As String = "Chan 1 Name"
    Public chan2name As String = "Chan 2 Name"
    Public chan3name As String = "Chan 3 Name"
    Public chan4name As String = "Chan 4 Name"
    Public chan5name As String = "Chan 5 Name"
    Public chan6name As String = "Chan 6 Name"
    Public chan7name As String = "Chan 7 Name"
    Public chan8name As String = "Chan 8 Name"
    Public chan1temp As String = "Chan 1 Temp"
    Public chan2temp As String = "Chan 2 Temp"
    Public chan3temp As String = "Chan 3 Temp"
    Public chan4temp As String = "Chan 4 Temp"
    Public chan5temp As String = "Chan 5 Temp"
    Public chan6temp As String = "Chan 6 Temp"
    Public chan7temp As String = "Chan 7 Temp"
    Public chan8temp As String = "Chan 8 Temp"
    Public chan1status As String = "Chan 1 Status"
    Public chan2status As String = "Chan 2 Status"
    Public chan3status As String = "Chan 3 Status"
    Public chan4status As String = "Chan 4 Status"
    Public chan5status As String = "Chan 5 Status"
    Public chan6status As String = "Chan 6 Status"
    Public chan7status As String = "Chan 7 Status"
    Public chan8status As String = "Chan 8 Status"
    Public chan1lastalarm As String = "Chan 1 Last Alarm"
    Public chan2lastalarm As String = "Chan 2 Last Alarm"
    Public chan3lastalarm As String = "Chan 3 Last Alarm"
    Public chan4lastalarm As String = "Chan 4 Last Alarm"
    Public chan5lastalarm As String = "Chan 5 Last Alarm"
    Public chan6lastalarm As String = "Chan 6 Last Alarm"
    Public chan7lastalarm As String = "Chan 7 Last Alarm"
    Public chan8lastalarm As String = "Chan 8 Last Alarm"
    Public humidity As String = "Humidity"
    Public humiditystatus As String = "Humidity Status"
    Public humiditylastalarm As String = "Humidity Last Alarm"
End Class
''' <summary>
''' Holds readings for a single unit: three sensor temperatures, humidity, five status fields, three
''' setpoint values and five event times, all as text.
''' </summary>
Public Class jouleTemp
    Public deleteme As Boolean = False
    Public url As String
    Public getresult_txt As String
    Public getdesc_txt As String
    Public selectindex As Integer
    Public controltype As String = "JouleTemp"
    Public controlmac As String = ""
    Public softwareversion As String = "JouleAlarm"
    Public controlname As String = "Control Name"
    Public s1temp As String = "S1 Temp"
    Public s2temp As String = "S2 Temp"
    Public s7temp As String = "S7 Temp"
    Public humidity As String = "Humidity"
    Public controlstatus As String = "Control Status"
    Public alarmstatus As String = "Alarm Status"
    Public defroststatus As String = "Defrost Status"
    Public humiditystatus As String = "Humidity Status"
    Public doorstatus As String = "Door Status"
    Public workingsetpoint As String = "Working Setpoint"
    Public differential As String = "Differential"
    Public rangeoffset As String = "Range Offset"
    Public lastalarm As String = "Last Alarm Time"
    Public lastdefrost As String = "Last Defrost Time"
    Public nextdefrost As String = "Next Defrost Time"
    Public lastpoweron As String = "Last Power On Time"
    Public lastreset As String = "Last Reset Time"
End Class
Public Class screenIcon
    Public url As String
    Public locationX As Integer
    Public locationY As Integer
    ''' <summary>
    ''' New runs per instance, so each screenIcon owns a separate PictureBox rather than sharing
    ''' one.
    ''' </summary>
    Public icon As New PictureBox
    Public deleteme As Boolean = False
End Class
Public Class screenLabel
    Public url As String
    Public datatype As String
    Public locationX As Integer
    Public locationY As Integer
    ''' <summary>
    ''' As with icon, every screenLabel gets its own Label.
    ''' </summary>
    Public label As New Label
    Public deleteme As Boolean = False
End Class
Public Class setting
    ''' <summary>
    ''' The only field here with an initialiser, so a new setting reports False until code sets it.
    ''' </summary>
    Public loaded As Boolean = False
    Public locklayout As Boolean
    Public unlockcode As String
    Public background As String
    ''' <summary>
    ''' maximise is an Integer while width and height are Strings, so sizes must be parsed from text
    ''' before use.
    ''' </summary>
    Public maximise As Integer
    Public width As String
    Public height As String
    ''' <summary>
    ''' Color is a structure, so an unset labelcolor equals Color.Empty.
    ''' </summary>
    Public labelcolor As Color
    Public labelfontname As String
    Public labelfontsize As String
    ''' <summary>
    ''' These style flags are Strings rather than Booleans, so their text must be converted before a
    ''' font is built from them.
    ''' </summary>
    Public labelfontbold As String
    Public labelfontitalic As String
    Public labelfontstrike As String
    Public labelfontunder As String
End Class
