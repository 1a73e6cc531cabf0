''' <summary>
''' Suggests catalogue motor models for a pump from a power figure shown as kW. Button8_Click
''' computes a shaft power from five input boxes and scales it to a required power. It writes that
''' power, rounded up to one decimal, into txtInputPa and then calls MotorModel. MotorModel reads
''' the box back, finds the power band the value falls in, and stores that band's list in DJxuanze.
''' Button9_Click runs the same lookup on whatever the user typed in the box. InputPa and DJxuanze
''' are shared between the methods, so each caller runs MotorModel first, because it clears
''' RichTextBox2 and fills DJxuanze, and only then composes the box text.
''' </summary>
Public Class Form1
    '查泵电机
    Public Sub MotorModel()
        '查询可能所需电机
        Me.RichTextBox2.Text = ""
        ' Val reads only the leading number in the text, so "15 kW" gives 15, while empty or
        ' non-numeric text gives 0. No band accepts 0, so such input ends in the not-found
        ' message. Val always treats a period as the decimal separator, whatever the system's
        ' regional settings.
        InputPa = Val(Me.txtInputPa.Text)

        ' Bands are tested top to bottom, and each is open below and closed above, so a value
        ' exactly on a limit takes the lower band: 1.1 lists the models here, while 1.15 goes to
        ' the next band. Each lower-bound test repeats the previous upper limit, so moving a limit
        ' means editing both tests, or a gap or overlap appears. Zero and negative values fail
        ' every test.
        If 0 < InputPa And InputPa <= 1.1 Then
            ' Each entry is one line holding a model name, a weight in kg and a length in mm. Here
            ' the number after the slash is 1.1, the band's upper limit. The leading and trailing
            ' vbCrLf keep the list on its own lines after the prefix a caller puts before it.
            DJxuanze = vbCrLf & "Y802-2/1.1，16kg,290mm" & vbCrLf & "Y90S-4/1.1，22kg，315mm" & vbCrLf & "Y90L-6/1.1，25m，340mm" & vbCrLf

        ElseIf 1.1 < InputPa And InputPa <= 1.5 Then
            DJxuanze = vbCrLf & "Y90S-2/1.5，22kg，315mm" & vbCrLf & "Y90L-4/1.5，27kg，340mm" & vbCrLf & "Y100L-6/1.5，35kg，380mm" & vbCrLf

        ElseIf 1.5 < InputPa And InputPa <= 2.2 Then
            ' List lengths differ from band to band: three entries below 1.5, four here, and more
            ' in higher bands, so the space RichTextBox2 needs depends on the value entered.
            DJxuanze = vbCrLf & "Y90L-2/2.2，25kg，340mm" & vbCrLf & "Y100L1-4/2.2，34kg，380mm" & vbCrLf & "Y112M-6/2.2，45kg，400mm" & vbCrLf & "Y132S-8/2.2，68kg，475mm" & vbCrLf

        ElseIf 2.2 < InputPa And InputPa <= 3.0 Then
            DJxuanze = vbCrLf & "Y100L-2/3，33kg，380mm" & vbCrLf & "Y100L2-4/3，38kg，380mm" & vbCrLf & "Y132S-6/3，65kg，475mm" & vbCrLf & "Y132M-8/3，79kg，315mm" & vbCrLf

        ElseIf 3.0 < InputPa And InputPa <= 4.0 Then
            DJxuanze = vbCrLf & "Y112M-2/4，45kg，400mm" & vbCrLf & "Y112M-4/4，43kg，400mm" & vbCrLf & "Y132M1-6/4，75kg，315mm" & vbCrLf & "Y160M1-8/4，120kg，605mm" & vbCrLf

        ElseIf 4.0 < InputPa And InputPa <= 5.5 Then
            DJxuanze = vbCrLf & "Y132S1-2/5.5，64kg，475mm" & vbCrLf & "Y132S-4/5.5，68kg，475mm" & vbCrLf & "Y132M2-6/5.5，85kg，315mm" & vbCrLf & "Y160M2-8/5.5，145kg，605mm" & vbCrLf

        ElseIf 5.5 < InputPa And InputPa <= 7.5 Then
            DJxuanze = vbCrLf & "Y132S2-2/7.5，70kg，475mm" & vbCrLf & "Y132M-4/7.5，81kg，315mm" & vbCrLf & "Y160M-6/7.5，120kg，605mm" & vbCrLf & "Y160L-8/7.5，120kg，650mm" & vbCrLf

        ElseIf 7.5 < InputPa And InputPa <= 11.0 Then
            DJxuanze = vbCrLf & "Y160M1-2/11，117kg，605mm" & vbCrLf & "Y160M-4/11，123kg，605mm" & vbCrLf & "Y160L-6/11，150kg，650mm" & vbCrLf & "Y180L-8/11，195kg，710mm" & vbCrLf

        ElseIf 11.0 < InputPa And InputPa <= 15.0 Then
            DJxuanze = vbCrLf & "Y160M2-2/15，125kg，605mm" & vbCrLf & "Y160L-4/15，144kg，650mm" & vbCrLf & "Y180L-6/15，200kg，710mm" & vbCrLf & "Y200L-8/15，235kg，775mm" & vbCrLf

        ElseIf 15.0 < InputPa And InputPa <= 18.5 Then
            DJxuanze = vbCrLf & "Y160L-2/18.5，147kg，650mm" & vbCrLf & "Y180M-4/18.5，182kg，670mm" & vbCrLf & "Y200L1-6/18.5，220kg，775mm" & vbCrLf & "Y225S-8/18.5，280kg，820mm" & vbCrLf

        ElseIf 18.5 < InputPa And InputPa <= 22.0 Then
            DJxuanze = vbCrLf & "Y180M-2/22，180kg，670mm" & vbCrLf & "Y180L-4/22，190kg，710mm" & vbCrLf & "Y200L2-6/22，250kg，775mm" & vbCrLf & "Y225M-8/22，305kg，845mm" & vbCrLf

        ElseIf 22.0 < InputPa And InputPa <= 30.0 Then
            DJxuanze = vbCrLf & "Y200L1-2/30，240kg，775m" & vbCrLf & "Y200L-4/30，270kg，775m" & vbCrLf & "Y225M-6/30，300kg，845mm" & vbCrLf & "Y250M-8/30，390kg，930mm" & vbCrLf

        ElseIf 30.0 < InputPa And InputPa <= 37.0 Then
            DJxuanze = vbCrLf & "Y200L2-2/37，260kg，775m" & vbCrLf & "Y225S-4/37，300kg，820mm" & vbCrLf & "Y250M-6/37，410kg，930mm" & vbCrLf & "Y280S-8/37，520kg，1000mm" & vbCrLf

        ElseIf 37.0 < InputPa And InputPa <= 45.0 Then
            DJxuanze = vbCrLf & "Y225M-2/45，310kg，815mm" & vbCrLf & "Y225M-4/45，320kg，845mm" & vbCrLf & "Y280S-6/45，550kg，1000mm" & vbCrLf & "Y280M-8/45，581kg，1050mm" & vbCrLf & "Y315S-10/45，kg，1270mm" & vbCrLf

        ElseIf 45.0 < InputPa And InputPa <= 55.0 Then
            DJxuanze = vbCrLf & "Y250M-2/55，400kg，930mm" & vbCrLf & "Y250M-4/55，427kg，930mm" & vbCrLf & "Y280M-6/55，600kg，1050mm" & vbCrLf & "Y315S-8/55，900kg，1270mm" & vbCrLf & "Y315M-10/55，kg，1340mm" & vbCrLf

        ElseIf 55.0 < InputPa And InputPa <= 75.0 Then
            DJxuanze = vbCrLf & "Y280S-2/75，550kg，1000mm" & vbCrLf & "Y280S-4/75，562kg，1000mm" & vbCrLf & "Y315S-6/75，1000kg，1270mm" & vbCrLf & "Y315M-8/75，1030kg，1340mm" & vbCrLf & "Y315L1-10/75，kg，1340mm" & vbCrLf

        ElseIf 75.0 < InputPa And InputPa <= 90.0 Then
            DJxuanze = vbCrLf & "Y280M-2/90，620kg，1050mm" & vbCrLf & "Y280M-4/90，670kg，1050mm" & vbCrLf & "Y315M-6/90，1080kg，1340mm" & vbCrLf & "Y315L1-8/90，1050kg，1340mm" & vbCrLf & "Y355M-10/90，kg，1540mm" & vbCrLf

        ElseIf 90.0 < InputPa And InputPa <= 110.0 Then
            DJxuanze = vbCrLf & "Y315S-2/110，980kg，1240mm" & vbCrLf & "Y315S-4/110，1000kg，1270mm" & vbCrLf & "Y315L1-6/110，1150kg，1340mm" & vbCrLf & "Y315L2-8/110，1120kg，1340mm" & vbCrLf & "Y355M-10/110，kg，1540mm" & vbCrLf

        ElseIf 110.0 < InputPa And InputPa <= 132.0 Then
            DJxuanze = vbCrLf & "Y315M-2/132，1080kg，1310mm" & vbCrLf & "Y315M-4/132，1100kg，1340mm" & vbCrLf & "Y315L2-6/132，1210kg，1340mm" & vbCrLf & "Y355M-8/132，1780kg，1540mm" & vbCrLf & "Y355L-10/132，kg，1570mm" & vbCrLf

        ElseIf 132.0 < InputPa And InputPa <= 160.0 Then
            DJxuanze = vbCrLf & "Y315L1-2/160，1160kg，1310mm" & vbCrLf & "Y315L1-4/160，1160kg，1340mm" & vbCrLf & "Y355M-6/160，1780kg，1540mm" & vbCrLf & "Y355M-8/160，1800kg，1540mm" & vbCrLf & "YJS400L-10/160，kg，mm" & vbCrLf

        ElseIf 160.0 < InputPa And InputPa <= 185.0 Then
            ' The doubled vbCrLf leaves an empty line that splits the list into two groups.
            ' Entries after it carry an extra comma-separated field after the power figure, and
            ' several leave the weight and length values blank, showing only the units.
            DJxuanze = vbCrLf & "Y355M-6/185，1800kg，1540mm" & vbCrLf & "Y355L-8/185，1900kg，1570mm" & vbCrLf & vbCrLf & "YKK3551-4/185,6KV，kg，mm" & vbCrLf & "YKK4001-6/185,6KV，kg，mm" & vbCrLf & "YKK4003-8/185,6KW，kg，mm" & vbCrLf & "YKK4501-10/185,6KV，kg，mm" & vbCrLf & "YKK4504-12/185,6KV，kg，mm" & vbCrLf

        ElseIf 185.0 < InputPa And InputPa <= 200.0 Then
            DJxuanze = vbCrLf & "Y315L2-2/200，1220kg，1310mm" & vbCrLf & "Y315L2-4/200，1800kg，1340mm" & vbCrLf & "Y355M-6/200，1830kg，1540mm" & vbCrLf & "Y355L-8/200，1950kg，1570mm" & vbCrLf & "YJS400L-10/200，kg，mm" & vbCrLf & vbCrLf & "YKK3552-4/200,6KV，kg，mm" & vbCrLf & "YKK4002-6/200,6KV，kg，mm" & vbCrLf & "YKK4004-8/200,6KV，kg，mm" & vbCrLf & "YKK4502-10/200,6KV，kg，mm" & vbCrLf & "YKK4505-12/200,6KV" & vbCrLf

        ElseIf 200.0 < InputPa And InputPa <= 220.0 Then
            DJxuanze = vbCrLf & "Y335M-2/220，1780kg，1540mm" & vbCrLf & "Y355M-4/220，1830kg，1540mm" & vbCrLf & "Y355L-6/220，1900kg，1570mm" & vbCrLf & "YJS400L-8/220，kg，mm" & vbCrLf & "YJS450L-10/220，kg，mm" & vbCrLf & vbCrLf & "YKK3553-4/220,6KW，kg，2200mm" & vbCrLf & "YKK4003-6/220,6KW，kg，mm" & vbCrLf & "YKK4005-8/220,6KW，kg，mm" & vbCrLf & "YKK4503-10/220,6KW，kg，mm" & vbCrLf & "YKK5001-12/220,6KW，kg，mm" & vbCrLf

        ElseIf 220.0 < InputPa And InputPa <= 250.0 Then
            ' This band holds three groups of five entries each, separated by empty lines, with
            ' fifteen entries in total; the last group's extra field reads 10KW instead of 6KW.
            DJxuanze = vbCrLf & "Y335M-2/250，1800kg，1540mm" & vbCrLf & "Y355M-4/250，1850kg，1540mm" & vbCrLf & "Y355L-6/250，1950kg，1570mm" & vbCrLf & "YJS400L-8/250，kg，mm" & vbCrLf & "YJS450L-10/250，kg，mm" & vbCrLf & vbCrLf & "YKK3554-4/250,6KW，kg，2200mm" & vbCrLf & "YKK4004-6/250,6KW，kg，2400mm" & vbCrLf & "YKK4502-8/250,6KW，kg，mm" & vbCrLf & "YKK4504-10/250,6KW，kg，mm" & vbCrLf & "YKK5002-12/250,6KW，kg，mm" & vbCrLf & vbCrLf & "YKK4502-4/250,10KW，kg，mm" & vbCrLf & "YKK4504-6/250,10KW，kg，mm" & vbCrLf & "YKK4508-8/250,10KW，kg，mm" & vbCrLf & "YKK5002-10/250,10KW，kg，mm" & vbCrLf & "YKK5005-12/250,10KW，kg，mm" & vbCrLf

        ElseIf 250.0 < InputPa And InputPa <= 280.0 Then
            DJxuanze = vbCrLf & "Y355L-2/280，1900kg，1570mm" & vbCrLf & "Y355L-4/280，1900kg，1570mm" & vbCrLf & "YJS400L-6/280，kg，mm" & vbCrLf & "YJS450L-8/280，kg，mm" & vbCrLf & "YJS450L-10/280，kg，mm" & vbCrLf & vbCrLf & "YKK4002-4/280,6KW，kg，2400mm" & vbCrLf & "YKK4005-6/280,6KW，kg，2400mm" & vbCrLf & "YKK4503-8/280,6KW，kg，mm" & vbCrLf & "YKK4505-10/280,6KW，kg，mm" & vbCrLf & "YKK5003-12/280,6KW，kg，mm" & vbCrLf & vbCrLf & "YKK4503-4/280,10KW，kg，mm" & vbCrLf & "YKK4505-6/280,10KW，kg，mm" & vbCrLf & "YKK5001-8/280,10KW，kg，mm" & vbCrLf & "YKK5003-10/280,10KW，kg，mm" & vbCrLf & "YKK5006-12/280,10KW，kg，mm" & vbCrLf

        ElseIf 280.0 < InputPa And InputPa <= 315.0 Then
            DJxuanze = vbCrLf & "Y355L-4/315，1950kg，1570mm" & vbCrLf & "YJS400L-6/315，kg，mm" & vbCrLf & "YJS450L-8/315，kg，mm" & vbCrLf & vbCrLf & "YKK4003-4/315,6KW，kg，2400mm" & vbCrLf & "YKK4006-6/315,6KW，kg，2400mm" & vbCrLf & "YKK4504-8/315,6KW，kg，2600mm" & vbCrLf & "YKK5001-10/315,6KW，kg，2800mm" & vbCrLf & "YKK5004-12/315,6KW，kg，2800mm" & vbCrLf & vbCrLf & "YKK4504-4/315,10KW，kg，2600mm" & vbCrLf & "YKK4506-6/315,10KW，kg，2600mm" & vbCrLf & "YKK5002-8/315,10KW，kg，2800mm" & vbCrLf & "YKK5004-10/315,10KW，kg，2800mm" & vbCrLf & "YKK5601-12/315,10KW，kg，3300mm" & vbCrLf

        ElseIf 315.0 < InputPa And InputPa <= 355.0 Then
            DJxuanze = vbCrLf & "YJS400L-2/355，kg，mm" & vbCrLf & "YJS400L-4/355，kg，mm" & vbCrLf & "YJS450L-6/355，kg，mm" & vbCrLf & "YJS450L-8/355，kg，mm" & vbCrLf & vbCrLf & "YKK4004-4/355,6KW，kg，2400mm" & vbCrLf & "YKK4502-6/355,6KW，kg，2600mm" & vbCrLf & "YKK4505-8/355,6KW，kg，2600mm" & vbCrLf & "YKK5002-10/355,6KW，kg，2800mm" & vbCrLf & "YKK5601-12/355,6KW，kg，3300mm" & vbCrLf & vbCrLf & "YKK4505-4/355,10KW，kg，2600mm" & vbCrLf & "YKK4507-6/355,10KW，kg，2600mm" & vbCrLf & "YKK5003-8/355,10KW，kg，2800mm" & vbCrLf & "YKK5005-10/355,10KW，kg，2800mm" & vbCrLf & "YKK5602-12/355,10KW，kg，3300mm" & vbCrLf

        ElseIf 355.0 < InputPa And InputPa <= 400.0 Then
            DJxuanze = vbCrLf & "YJS400L-2/400，kg，mm" & vbCrLf & "YJS400L-4/400，kg，mm" & vbCrLf & "YJS450L-6/400，kg，mm" & vbCrLf & vbCrLf & "YKK4005-4/400,6KW，kg，2400mm" & vbCrLf & "YKK4503-6/400,6KW，kg，2600mm" & vbCrLf & "YKK5001-8/400,6KW，kg，2800mm" & vbCrLf & "YKK5003-10/400,6KW，kg，2800mm" & vbCrLf & "YKK5602-12/400,6KW，kg，3300mm" & vbCrLf & vbCrLf & "YKK4506-4/400,10KW，kg，2600mm" & vbCrLf & "YKK4508-6/400,10KW，kg，2600mm" & vbCrLf & "YKK5004-8/400,10KW，kg，2800mm" & vbCrLf & "YKK5006-10/400,10KW，kg，2800mm" & vbCrLf & "YKK5603-12/400,10KW，kg，3300mm" & vbCrLf

        ElseIf 400.0 < InputPa And InputPa <= 450.0 Then
            DJxuanze = vbCrLf & "YJS400L-2/450，kg，mm" & vbCrLf & "YJS400L-4/450，kg，mm" & vbCrLf & "YJS450L-6/450，kg，mm" & vbCrLf & vbCrLf & "YKK4006-4/450,6KW，kg，2400mm" & vbCrLf & "YKK4504-6/450,6KW，kg，2600mm" & vbCrLf & "YKK5002-8/450,6KW，kg，2800mm" & vbCrLf & "YKK5004-10/450,6KW，kg，2800mm" & vbCrLf & "YKK5603-12/450,6KW，kg，3300mm" & vbCrLf & vbCrLf & "YKK4507-4/450,10KW，kg，2600mm" & vbCrLf & "YKK5001-6/450,10KW，kg，2800mm" & vbCrLf & "YKK5005-8/450,10KW，kg，2800mm" & vbCrLf & "YKK5601-10/450,10KW，kg，3300mm" & vbCrLf & "YKK5604-12/450,10KW，kg，3300mm" & vbCrLf

        ElseIf 450.0 < InputPa And InputPa <= 500.0 Then
            ' From this band up to the last one, no entry carries the weight-and-length format of
            ' the lower bands. Every entry has the extra field, and the groups are split by empty
            ' lines as before.
            DJxuanze = vbCrLf & "YKK4502-4/500,6KW，kg，2600mm" & vbCrLf & "YKK4505-6/500,6KW，kg，2600mm" & vbCrLf & "YKK5003-8/500,6KW，kg，2800mm" & vbCrLf & "YKK5601-10/500,6KW，kg，3300mm" & vbCrLf & "YKK5604-12/500,6KW，kg，3300mm" & vbCrLf & "YKK7101-16/500,6KW，kg，3500mm" & vbCrLf & vbCrLf & "YKK4508-6/500,10KW，kg，2600mm" & vbCrLf & "YKK5002-6/500,10KW，kg，2800mm" & vbCrLf & "YKK5601-8/500,10KW，kg，3300mm" & vbCrLf & "YKK5602-10/500,10KW，kg，3300mm" & vbCrLf & "YKK6301-12/500,10KW，kg，3600mm" & vbCrLf & "YKK7102-16/500,10KW，kg，3500mm" & vbCrLf

        ElseIf 500.0 < InputPa And InputPa <= 560.0 Then
            DJxuanze = vbCrLf & "YKK4503-4/560,6KW，kg，2600mm" & vbCrLf & "YKK5001-6/560,6KW，kg，2800mm" & vbCrLf & "YKK5004-8/560,6KW，kg，2800mm" & vbCrLf & "YKK5602-10/560,6KW，kg，3300mm" & vbCrLf & "YKK6301-12/560,6KW，kg，3600mm" & vbCrLf & "YKK7102-16/560,6KW，kg，3500mm" & vbCrLf & vbCrLf & "YKK5001-4/560,10KW，kg，2800mm" & vbCrLf & "YKK5003-6/560,10KW，kg，2800mm" & vbCrLf & "YKK5602-8/560,10KW，kg，3300mm" & vbCrLf & "YKK5603-10/560,10KW，kg，3300mm" & vbCrLf & "YKK6302-12/560,10KW，kg，3300mm" & vbCrLf & "YKK7103-16/560,10KW，kg，3500mm" & vbCrLf

        ElseIf 560.0 < InputPa And InputPa <= 630.0 Then
            DJxuanze = vbCrLf & "YKK4504-4/630,6KW，kg，2600mm" & vbCrLf & "YKK5002-6/630,6KW，kg，2800mm" & vbCrLf & "YKK5601-8/630,6KW，kg，3300mm" & vbCrLf & "YKK5603-10/630,6KW，kg，3300mm" & vbCrLf & "YKK6302-12/630,6KW，kg，3600mm" & vbCrLf & "YKK7103-16/630,6KW，kg，3500mm" & vbCrLf & vbCrLf & "YKK5002-4/630,10KW，kg，2800mm" & vbCrLf & "YKK5004-6/630,10KW，kg，2800mm" & vbCrLf & "YKK5603-8/630,10KW，kg，3300mm" & vbCrLf & "YKK5604-10/630,10KW，kg，3300mm" & vbCrLf & "YKK6303-12/630,10KW，kg，3600mm" & vbCrLf & "YKK7104-16/630,10KW，kg，3500mm" & vbCrLf

        ElseIf 630.0 < InputPa And InputPa <= 710.0 Then
            DJxuanze = vbCrLf & "YKK4505-4/710,6KW，kg，2600mm" & vbCrLf & "YKK5003-6/710,6KW，kg，2800mm" & vbCrLf & "YKK5602-8/710,6KW，kg，3300mm" & vbCrLf & "YKK5604-10/710,6KW，kg，3300mm" & vbCrLf & "YKK6303-12/710,6KW，kg，3500mm" & vbCrLf & "YKK7104-16/710,6KW，kg，3500mm" & vbCrLf & vbCrLf & "YKK5003-4/710,10KW，kg，2800mm" & vbCrLf & "YKK5601-6/710,10KW，kg，3300mm" & vbCrLf & "YKK5604-8/710,10KW，kg，3300mm" & vbCrLf & "YKK6301-10/710,10KW，kg，3600mm" & vbCrLf & "YKK6304-12/710,10KW，kg，3600mm" & vbCrLf & "YKK8001-16/710,10KW，kg，3900mm" & vbCrLf

        ElseIf 710.0 < InputPa And InputPa <= 800.0 Then
            DJxuanze = vbCrLf & "YKK5001-4/800,6KW，kg，2800mm" & vbCrLf & "YKK5004-6/800,6KW，kg，2800mm" & vbCrLf & "YKK5603-8/800,6KW，kg，3300mm" & vbCrLf & "YKK6301-10/800,6KW，kg，3600mm" & vbCrLf & "YKK6304-12/800,6KW，kg，3600mm" & vbCrLf & "YKK8001-16/800,6KW，kg，3900mm" & vbCrLf & vbCrLf & "YKK5004-4/800,10KW，kg，2800mm" & vbCrLf & "YKK5602-6/800,10KW，kg，3300mm" & vbCrLf & "YKK6301-8/800,10KW，kg，3600mm" & vbCrLf & "YKK6302-10/800,10KW，kg，3600mm" & vbCrLf & "YKK7101-12/800,10KW，kg，3500mm" & vbCrLf & "YKK8002-16/800,10KW，kg，3900mm" & vbCrLf

        ElseIf 800.0 < InputPa And InputPa <= 900.0 Then
            DJxuanze = vbCrLf & "YKK5002-4/900,6KW，kg，2800mm" & vbCrLf & "YKK5601-6/900,6KW，kg，3300mm" & vbCrLf & "YKK6301-8/900,6KW，kg，3600mm" & vbCrLf & "YKK6302-10/900,6KW，kg，3600mm" & vbCrLf & "YKK7101-12/900,6KW，kg，3500mm" & vbCrLf & "YKK8002-16/900,6KW，kg，3900mm" & vbCrLf & vbCrLf & "YKK5601-4/900,10KW，kg，3300mm" & vbCrLf & "YKK5603-6/900,10KW，kg，3300mm" & vbCrLf & "YKK6302-8/900,10KW，kg，3600mm" & vbCrLf & "YKK6303-10/900,10KW，kg，3600mm" & vbCrLf & "YKK7102-12/900,10KW，kg，3500mm" & vbCrLf & "YKK8003-16/900,10KW，kg，3900mm" & vbCrLf

        ElseIf 900 < InputPa And InputPa <= 1000.0 Then
            DJxuanze = vbCrLf & "YKK5003-4/1000,6KW，kg，2800mm" & vbCrLf & "YKK5602-6/1000,6KW，kg，3300mm" & vbCrLf & "YKK6302-8/1000,6KW，kg，3600mm" & vbCrLf & "YKK6303-10/1000,6KW，kg，3600mm" & vbCrLf & "YKK7102-12/1000,6KW，kg，3500mm" & vbCrLf & "YKK8003-16/1000,6KW，kg，3900mm" & vbCrLf & vbCrLf & "YKK5602-4/1000,10KW，kg，3300mm" & vbCrLf & "YKK5604-6/1000,10KW，kg，3300mm" & vbCrLf & "YKK6303-8/1000,10KW，kg，3600mm" & vbCrLf & "YKK6304-10/1000,10KW，kg，3600mm" & vbCrLf & "YKK7103-12/1000,10KW，kg，3500mm" & vbCrLf & "YKK8004-16/1000,10KW，kg，3900mm" & vbCrLf

        ElseIf 1000 < InputPa And InputPa <= 1120.0 Then
            DJxuanze = vbCrLf & "YKK5004-4/1120,6KW，kg，2800mm" & vbCrLf & "YKK5603-6/1120,6KW，kg，3300mm" & vbCrLf & "YKK6303-8/1120,6KW，kg，3600mm" & vbCrLf & "YKK6304-10/1120,6KW，kg，3600mm" & vbCrLf & "YKK7103-12/1120,6KW，kg，3500mm" & vbCrLf & "YKK8004-16/1120,6KW，kg，3900mm" & vbCrLf & vbCrLf & "YKK5603-4/1120,10KW，kg，3300mm" & vbCrLf & "YKK6301-6/1120,10KW，kg，3600mm" & vbCrLf & "YKK6304-8/1120,10KW，kg，3600mm" & vbCrLf & "YKK7101-10/1120,10KW，kg，3500mm" & vbCrLf & "YKK8001-12/1120,10KW，kg，3900mm" & vbCrLf & "YKK9001-16/1120,10KW，kg，mm" & vbCrLf

        ElseIf 1120 < InputPa And InputPa <= 1250.0 Then
            DJxuanze = vbCrLf & "YKK5601-4/1250,6KW，kg，3300mm" & vbCrLf & "YKK6301-6/1250,6KW，kg，3600mm" & vbCrLf & "YKK6304-8/1250,6KW，kg，3600mm" & vbCrLf & "YKK7101-10/1250,6KW，kg，3500mm" & vbCrLf & "YKK8001-12/1250,6KW，kg，3900mm" & vbCrLf & "YKK9001-16/1250,6KW，kg，mm" & vbCrLf & vbCrLf & "YKK5604-4/1250,10KW，kg，3300mm" & vbCrLf & "YKK6302-6/1250,10KW，kg，3600mm" & vbCrLf & "YKK7101-8/1250,10KW，kg，3500mm" & vbCrLf & "YKK7102-10/1250,10KW，kg，3500mm" & vbCrLf & "YKK8002-12/1250,10KW，kg，3900mm" & vbCrLf & "YKK9002-16/1250,10KW，kg，mm" & vbCrLf

        ElseIf 1250.0 < InputPa And InputPa <= 1400.0 Then
            ' The vbTab before one line break adds a trailing tab to that entry's line, which
            ' shows as blank space in RichTextBox2.
            DJxuanze = vbCrLf & "YKK5602-4/1400,6KW，kg，3300mm" & vbCrLf & "YKK6302-6/1400,6KW，kg，3600mm" & vbCrLf & "YKK7101-8/1400,6KW，kg，3500mm" & vbCrLf & "YKK7102-10/1400,6KW，kg，3500mm" & vbCrLf & "YKK8002-12/1400,6KW，kg，3900mm" & vbCrLf & "YKK9002-16/1400,6KW，kg，mm" & vbCrLf & vbCrLf & "YKK6301-4/1400,10KW，kg，3600mm" & vbCrLf & "YKK6303-6/1400,10KW，kg，3600mm" & vbCrLf & "YKK7102-8/1400,10KW，kg，3500mm" & vbTab & vbCrLf & "YKK7103-10/1400,10KW，kg，3500mm" & vbCrLf & "YKK8003-12/1400,10KW，kg，3900mm" & vbCrLf & "YKK9003-16/1400,10KW，kg，mm" & vbCrLf

        ElseIf 1400.0 < InputPa And InputPa <= 1600.0 Then
            ' 1600 is the top of the table, so any value above it falls through to the Else branch
            ' just like zero does.
            DJxuanze = vbCrLf & "YKK5603-4/1600,6KW，kg，3300mm" & vbCrLf & "YKK6303-6/1600,6KW，kg，3600mm" & vbCrLf & "YKK7102-8/1600,6KW，kg，3500mm" & vbCrLf & "YKK7103-10/1600,6KW，kg，3500mm" & vbCrLf & "YKK8003-12/1600,6KW，kg，3900mm" & vbCrLf & "YKK9003-16/1600,6KW，kg，mm" & vbCrLf & vbCrLf & "YKK6302-4/1600,10KW，kg，3600mm" & vbCrLf & "YKK6304-6/1600,10KW，kg，3600mm" & vbCrLf & "YKK7103-8/1600,10KW，kg，3500mm" & vbCrLf & "YKK8001-10/1600,10KW，kg，3900mm" & vbCrLf & "YKK9001-12/1600,10KW，kg，mm" & vbCrLf

        Else
            ' Clearing DJxuanze ensures a caller that builds text from it does not show a list
            ' left over from an earlier query.
            DJxuanze = ""
            ' The message box is modal, so it must be closed before the caller goes on to write
            ' RichTextBox2. The caller then shows its header text with an empty list.
            MessageBox.Show("没有找到所需电机！", "calredor")
        End If

    End Sub

    ''' <summary>
    ''' Worked example: boxes holding 100, 20, 0.8, 1 and 1.1 for Qm, H, η, Sm and DJXS give a shaft
    ''' power of 680, a required power of 748, and the 710 to 800 band list.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' These reads use Val as MotorModel does, so a blank box counts as 0, and a zero Qm or H
        ' gives a zero power that MotorModel rejects.
        Qm = Val(Me.TextBox23.Text)
        H = Val(Me.TextBox22.Text)
        η = Val(Me.TextBox21.Text)
        Sm = Val(Me.TextBox19.Text)
        DJXS = Val(Me.TextBox20.Text)
        ' Visual Basic evaluates * and / left to right, so this is ((0.272 × Qm × H) / η) × Sm,
        ' and Sm multiplies the result rather than dividing it. With the example inputs, 0.272 ×
        ' 100 × 20 = 544, and 544 / 0.8 × 1 = 680.
        ZhouPa = 0.272 * Qm * H / η * Sm
        ' DJXS scales the shaft power to the motor power used for the lookup: 680 × 1.1 = 748,
        ' written to the box as "748.0", which falls in the 710 to 800 band.
        DJPa = ZhouPa * DJXS
        ' MotorModel picks its band from this box, not from DJPa, so the one-decimal text is
        ' rounded up, past float noise, and never falls below DJPa: 44.574 becomes "44.6" and
        ' 45.04 becomes "45.1", which lists the 55 kW models. Values below 1 show without a
        ' leading zero, such as ".8", which Val still reads as 0.8.
        txtInputPa.Text = Format$(Math.Ceiling(Math.Round(DJPa * 10, 9)) / 10, "#.0")

        ' This call must follow the write to txtInputPa, since MotorModel reads the box and not
        ' DJPa. It also clears RichTextBox2, so the summary below has to be set after it returns.
        Call MotorModel()        ''''查询可能所需电机

        ' Format$ with "#.0" rounds to the nearest tenth, while the box value was rounded up. The
        ' shown Par can therefore be a tenth below the value used for the lookup: DJPa 44.54 shows
        ' "Par =44.5", but the band is chosen from 44.6. The model list from MotorModel is
        ' appended last.
        Me.RichTextBox2.Text = "泵轴功率:Pa ＝" & Format$(ZhouPa, "#.0") & "(kw)  ★ " & vbCrLf & "必须功率:Par =" & Format$(DJPa, "#.0") & "(kw)  ★" & vbCrLf & "选择电机: " & DJxuanze
    End Sub

    ''' <summary>
    ''' Looks up models for a power typed straight into txtInputPa, with no calculation. Whatever
    ''' the box holds at that moment is used, including a value left there by Button8_Click.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        '查询电机电机
        Call MotorModel()
        ' Assigning Text replaces the whole box, so any pump summary from an earlier Button8_Click
        ' disappears and only the list remains.
        Me.RichTextBox2.Text = "电机: " & DJxuanze
    End Sub
End Class
