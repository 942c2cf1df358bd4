''' <summary>
''' Reflects one master system's on or off state onto the main screen's eight master status labels.
''' Each of the eight blocks compares tsystem with the mastersystem value held by its own
''' systemNvariables module and, on a match, restyles label masterNs as ON or OFF. The blocks are
''' independent, so when several systems name the same master, one call updates all of their labels.
''' A system naming a different master keeps its label unchanged.
''' </summary>
Module masterstatusupdates
    ''' <summary>
    ''' onoff picks the ON or OFF style. tsystem must equal a system's mastersystem for that
    ''' system's label to change, so a name matching none of the eight leaves the screen as it was.
    ''' </summary>
    Public Sub checkmasterstatus(ByVal onoff As Boolean, ByVal tsystem As String)
        Dim forecolors As Color = Color.White
        Dim backcolors As Color = Color.DarkSeaGreen
        Dim stringon As String = "ON"
        ' The OFF look restores the default control text colour and a transparent background, so
        ' the label shows whatever its container shows, with the text "OFF".
        Dim forecoloroff As Color = Control.DefaultForeColor
        Dim backcoloroff As Color = Color.Transparent
        Dim stringoff As String = "OFF"

        'System1
        If onoff = True And system1variables.mastersystem = tsystem Then
            ' For example, checkmasterstatus(True, tsystem) where system1variables.mastersystem
            ' equals tsystem gives master1s white "ON" text on dark sea green. The False call with
            ' the same tsystem turns it back to "OFF".
            mainscreen.master1s.BackColor = backcolors
            mainscreen.master1s.ForeColor = forecolors
            mainscreen.master1s.Text = stringon
        ElseIf onoff = False And system1variables.mastersystem = tsystem Then
            mainscreen.master1s.BackColor = backcoloroff
            mainscreen.master1s.ForeColor = forecoloroff
            mainscreen.master1s.Text = stringoff
        End If

        'System2
        If onoff = True And system2variables.mastersystem = tsystem Then
            mainscreen.master2s.BackColor = backcolors
            mainscreen.master2s.ForeColor = forecolors
            mainscreen.master2s.Text = stringon
        ElseIf onoff = False And system2variables.mastersystem = tsystem Then
            mainscreen.master2s.BackColor = backcoloroff
            mainscreen.master2s.ForeColor = forecoloroff
            mainscreen.master2s.Text = stringoff
        End If
        'System3
        If onoff = True And system3variables.mastersystem = tsystem Then
            mainscreen.master3s.BackColor = backcolors
            mainscreen.master3s.ForeColor = forecolors
            mainscreen.master3s.Text = stringon
        ElseIf onoff = False And system3variables.mastersystem = tsystem Then
            mainscreen.master3s.BackColor = backcoloroff
            mainscreen.master3s.ForeColor = forecoloroff
            mainscreen.master3s.Text = stringoff
        End If

        'System4
        If onoff = True And system4variables.mastersystem = tsystem Then
            mainscreen.master4s.BackColor = backcolors
            mainscreen.master4s.ForeColor = forecolors
            mainscreen.master4s.Text = stringon
        ElseIf onoff = False And system4variables.mastersystem = tsystem Then
            mainscreen.master4s.BackColor = backcoloroff
            mainscreen.master4s.ForeColor = forecoloroff
            mainscreen.master4s.Text = stringoff
        End If

        'System5
        If onoff = True And system5variables.mastersystem = tsystem Then
            mainscreen.master5s.BackColor = backcolors
            mainscreen.master5s.ForeColor = forecolors
            mainscreen.master5s.Text = stringon
        ElseIf onoff = False And system5variables.mastersystem = tsystem Then
            mainscreen.master5s.BackColor = backcoloroff
            mainscreen.master5s.ForeColor = forecoloroff
            mainscreen.master5s.Text = stringoff
        End If

        'System6
        If onoff = True And system6variables.mastersystem = tsystem Then
            mainscreen.master6s.BackColor = backcolors
            mainscreen.master6s.ForeColor = forecolors
            mainscreen.master6s.Text = stringon
        ElseIf onoff = False And system6variables.mastersystem = tsystem Then
            mainscreen.master6s.BackColor = backcoloroff
            mainscreen.master6s.ForeColor = forecoloroff
            mainscreen.master6s.Text = stringoff
        End If

        'System7
        If onoff = True And system7variables.mastersystem = tsystem Then
            mainscreen.master7s.BackColor = backcolors
            mainscreen.master7s.ForeColor = forecolors
            mainscreen.master7s.Text = stringon
        ElseIf onoff = False And system7variables.mastersystem = tsystem Then
            mainscreen.master7s.BackColor = backcoloroff
            mainscreen.master7s.ForeColor = forecoloroff
            mainscreen.master7s.Text = stringoff
        End If

        'System8
        If onoff = True And system8variables.mastersystem = tsystem Then
            ' System8 is the last block checked, so a ninth system would get no label update from
            ' this method.
            mainscreen.master8s.BackColor = backcolors
            mainscreen.master8s.ForeColor = forecolors
            mainscreen.master8s.Text = stringon
        ElseIf onoff = False And system8variables.mastersystem = tsystem Then
            mainscreen.master8s.BackColor = backcoloroff
            mainscreen.master8s.ForeColor = forecoloroff
            mainscreen.master8s.Text = stringoff
        End If


    End Sub
End Module
