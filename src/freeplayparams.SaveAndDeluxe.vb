' Moves free-play settings between this form's controls and helper calls that take an event name
' and a key name. savechanges sends the base budget, earnings and start time. It then sends the
' on/off state of 31 base events from CheckBox1–31, and their values from numbered text boxes. The
' methods ending in _d cover 13 further events and return at once when isdeluxe is False.
' getcurrents_d loads them, setdefaults_d fills their boxes from a new freeplayparamssettings,
' selectall_d and deselectall_d flip their checkboxes, and savechanges_d sends them back. The
' controls are the only state shared between loading and saving, so edits go out only when a save
' method runs.
Partial Public Class freeplayparams
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends the 48 text fields of the 13 extra events, then their 13 checkbox states, to
    ''' writefreeplayparameter and seteventstatus. Each box is passed as raw text, with no parsing,
    ''' trimming or range check here, so whatever the user typed goes on unchanged. The box-to-key
    ''' pairs match getcurrents_d and setdefaults_d one for one; for example, TextBox130 is
    ''' EFPBirdFlu AverageFrequency in all three. Changing a pair in one method but not the others
    ''' would load a value into one box and save it under another key.
    ''' </summary>
    Sub savechanges_d()
        ' With isdeluxe False nothing is sent, so any values sitting in the extra-event controls
        ' are ignored rather than saved.
        If isdeluxe = False Then
            Exit Sub
        End If

        ' Box numbers do not follow key order: within an event the AverageFrequency box is usually
        ' the higher number. Look pairs up here rather than assuming a sequence.
        writefreeplayparameter("EFPBirdFlu", "AverageFrequency", TextBox130.Text)
        writefreeplayparameter("EFPBirdFlu", "Worth", TextBox129.Text)
        writefreeplayparameter("EFPBirdFlu", "ContamRange", TextBox128.Text)

        ' Hail sends Worth before AverageFrequency, the reverse of the events around it, and
        ' TextBox127 holds its frequency.
        writefreeplayparameter("EFPHail", "Worth", TextBox126.Text)
        writefreeplayparameter("EFPHail", "AverageFrequency", TextBox127.Text)
        ' The min and max counts are sent as two independent values; no comparison between them
        ' happens here, so a min above its max is passed on as typed.
        writefreeplayparameter("EFPHail", "MinVictims", TextBox125.Text)
        writefreeplayparameter("EFPHail", "MaxVictims", TextBox131.Text)
        writefreeplayparameter("EFPHail", "MinDamagedVehicles", TextBox133.Text)
        writefreeplayparameter("EFPHail", "MaxDamagedVehicles", TextBox132.Text)

        ' In this set, MinDurationBetweenEventsOffset is sent only for EFPAmokDrive, EFPSaboteur
        ' and EFPSniper.
        writefreeplayparameter("EFPAmokDrive", "AverageFrequency", TextBox124.Text)
        writefreeplayparameter("EFPAmokDrive", "Worth", TextBox123.Text)
        writefreeplayparameter("EFPAmokDrive", "MinDurationBetweenEventsOffset", TextBox119.Text)
        writefreeplayparameter("EFPAmokDrive", "MaxPathDistance", TextBox134.Text)

        ' The traffic jam start and finish counts come from TextBox122 and TextBox136, which are
        ' not adjacent box numbers.
        writefreeplayparameter("EFPTrafficJam", "AverageFrequency", TextBox121.Text)
        writefreeplayparameter("EFPTrafficJam", "Worth", TextBox120.Text)
        writefreeplayparameter("EFPTrafficJam", "NumCarsStart", TextBox122.Text)
        writefreeplayparameter("EFPTrafficJam", "NumCarsFinish", TextBox136.Text)
        writefreeplayparameter("EFPTrafficJam", "CountdownTime", TextBox135.Text)

        writefreeplayparameter("EFPHydrantDamaged", "AverageFrequency", TextBox145.Text)
        writefreeplayparameter("EFPHydrantDamaged", "Worth", TextBox144.Text)

        ' EFPSaboteur has six keys, the most of any extra event, spread over TextBox116–118 and
        ' TextBox137–139.
        writefreeplayparameter("EFPSaboteur", "AverageFrequency", TextBox118.Text)
        writefreeplayparameter("EFPSaboteur", "Worth", TextBox117.Text)
        writefreeplayparameter("EFPSaboteur", "MinDurationBetweenEventsOffset", TextBox116.Text)
        writefreeplayparameter("EFPSaboteur", "SaboteurTime", TextBox137.Text)
        writefreeplayparameter("EFPSaboteur", "WaitTime", TextBox138.Text)
        writefreeplayparameter("EFPSaboteur", "AverageTimeTillExplode", TextBox139.Text)

        writefreeplayparameter("EFPSniper", "AverageFrequency", TextBox142.Text)
        writefreeplayparameter("EFPSniper", "Worth", TextBox141.Text)
        writefreeplayparameter("EFPSniper", "MinDurationBetweenEventsOffset", TextBox140.Text)

        writefreeplayparameter("EFPElectricShock", "AverageFrequency", TextBox160.Text)
        writefreeplayparameter("EFPElectricShock", "Worth", TextBox159.Text)
        writefreeplayparameter("EFPElectricShock", "AreaRadius", TextBox158.Text)

        writefreeplayparameter("EFPMissingPerson", "AverageFrequency", TextBox147.Text)
        writefreeplayparameter("EFPMissingPerson", "Worth", TextBox146.Text)
        writefreeplayparameter("EFPMissingPerson", "InjureFactor", TextBox143.Text)

        writefreeplayparameter("EFPHomicide", "AverageFrequency", TextBox150.Text)
        writefreeplayparameter("EFPHomicide", "Worth", TextBox149.Text)
        writefreeplayparameter("EFPHomicide", "AttractorRadius", TextBox148.Text)

        writefreeplayparameter("EFPRadioactiveCloud", "AverageFrequency", TextBox153.Text)
        writefreeplayparameter("EFPRadioactiveCloud", "Worth", TextBox152.Text)
        writefreeplayparameter("EFPRadioactiveCloud", "ContaminationRadius", TextBox151.Text)

        writefreeplayparameter("EFPZombie", "AverageFrequency", TextBox156.Text)
        writefreeplayparameter("EFPZombie", "Worth", TextBox155.Text)
        ' IgnoreDate is sent only for EFPZombie and EFPSylvester, taken as text like every other
        ' field.
        writefreeplayparameter("EFPZombie", "IgnoreDate", TextBox154.Text)

        writefreeplayparameter("EFPSylvester", "AverageFrequency", TextBox115.Text)
        writefreeplayparameter("EFPSylvester", "Worth", TextBox114.Text)
        writefreeplayparameter("EFPSylvester", "Duration", TextBox97.Text)
        writefreeplayparameter("EFPSylvester", "IgnoreDate", TextBox157.Text)

        ' On/off states go out after all values. Each checkbox belongs to one event, but the
        ' numbers are not in list order: CheckBox37 is the first event and CheckBox32 the last.
        ' This map must stay identical to the one in getcurrents_d.
        seteventstatus("EFPBirdFlu", Me.CheckBox37.Checked)
        seteventstatus("EFPHail", Me.CheckBox36.Checked)
        seteventstatus("EFPAmokDrive", Me.CheckBox35.Checked)
        seteventstatus("EFPTrafficJam", Me.CheckBox34.Checked)
        seteventstatus("EFPHydrantDamaged", Me.CheckBox39.Checked)
        seteventstatus("EFPSaboteur", Me.CheckBox33.Checked)
        seteventstatus("EFPSniper", Me.CheckBox38.Checked)
        seteventstatus("EFPElectricShock", Me.CheckBox44.Checked)
        seteventstatus("EFPMissingPerson", Me.CheckBox40.Checked)
        seteventstatus("EFPHomicide", Me.CheckBox41.Checked)
        seteventstatus("EFPRadioactiveCloud", Me.CheckBox42.Checked)
        seteventstatus("EFPZombie", Me.CheckBox43.Checked)
        seteventstatus("EFPSylvester", Me.CheckBox32.Checked)
    End Sub

    ''' <summary>
    ''' Loads the 13 extra events into the form: first each checkbox from iseventenabled, then the
    ''' 48 text boxes from freeplayparameter. It only reads, so nothing is sent until savechanges_d
    ''' runs. Because the box/key pairs are the same, a load followed directly by a save sends back
    ''' each value's ToString text under the key it came from.
    ''' </summary>
    Sub getcurrents_d()
        If isdeluxe = False Then
            Exit Sub
        End If

        ' Only a result equal to True checks the box; any other result leaves it unchecked. Each
        ' of these blocks therefore acts like assigning the comparison straight to Checked.
        If iseventenabled("EFPBirdFlu") = True Then
            Me.CheckBox37.Checked = True
        Else
            Me.CheckBox37.Checked = False
        End If

        If iseventenabled("EFPHail") = True Then
            Me.CheckBox36.Checked = True
        Else
            Me.CheckBox36.Checked = False
        End If

        If iseventenabled("EFPAmokDrive") = True Then
            Me.CheckBox35.Checked = True
        Else
            Me.CheckBox35.Checked = False
        End If

        If iseventenabled("EFPTrafficJam") = True Then
            Me.CheckBox34.Checked = True
        Else
            Me.CheckBox34.Checked = False
        End If

        If iseventenabled("EFPHydrantDamaged") = True Then
            Me.CheckBox39.Checked = True
        Else
            Me.CheckBox39.Checked = False
        End If

        If iseventenabled("EFPSaboteur") = True Then
            Me.CheckBox33.Checked = True
        Else
            Me.CheckBox33.Checked = False
        End If

        If iseventenabled("EFPSniper") = True Then
            Me.CheckBox38.Checked = True
        Else
            Me.CheckBox38.Checked = False
        End If

        If iseventenabled("EFPElectricShock") = True Then
            Me.CheckBox44.Checked = True
        Else
            Me.CheckBox44.Checked = False
        End If

        If iseventenabled("EFPMissingPerson") = True Then
            Me.CheckBox40.Checked = True
        Else
            Me.CheckBox40.Checked = False
        End If

        If iseventenabled("EFPHomicide") = True Then
            Me.CheckBox41.Checked = True
        Else
            Me.CheckBox41.Checked = False
        End If

        If iseventenabled("EFPRadioactiveCloud") = True Then
            Me.CheckBox42.Checked = True
        Else
            Me.CheckBox42.Checked = False
        End If

        If iseventenabled("EFPZombie") = True Then
            Me.CheckBox43.Checked = True
        Else
            Me.CheckBox43.Checked = False
        End If

        If iseventenabled("EFPSylvester") = True Then
            Me.CheckBox32.Checked = True
        Else
            Me.CheckBox32.Checked = False
        End If


        ' Each value is turned into text with ToString, so the box shows that value's default
        ' string form. A Nothing result would throw here and stop the loads that follow.
        Me.TextBox130.Text = freeplayparameter("EFPBirdFlu", "AverageFrequency").ToString()
        Me.TextBox129.Text = freeplayparameter("EFPBirdFlu", "Worth").ToString()
        Me.TextBox128.Text = freeplayparameter("EFPBirdFlu", "ContamRange").ToString()

        Me.TextBox126.Text = freeplayparameter("EFPHail", "Worth").ToString()
        Me.TextBox127.Text = freeplayparameter("EFPHail", "AverageFrequency").ToString()
        Me.TextBox125.Text = freeplayparameter("EFPHail", "MinVictims").ToString()
        Me.TextBox131.Text = freeplayparameter("EFPHail", "MaxVictims").ToString()
        Me.TextBox133.Text = freeplayparameter("EFPHail", "MinDamagedVehicles").ToString()
        Me.TextBox132.Text = freeplayparameter("EFPHail", "MaxDamagedVehicles").ToString()

        Me.TextBox124.Text = freeplayparameter("EFPAmokDrive", "AverageFrequency").ToString()
        Me.TextBox123.Text = freeplayparameter("EFPAmokDrive", "Worth").ToString()
        Me.TextBox119.Text = freeplayparameter("EFPAmokDrive", "MinDurationBetweenEventsOffset").ToString()
        Me.TextBox134.Text = freeplayparameter("EFPAmokDrive", "MaxPathDistance").ToString()

        Me.TextBox121.Text = freeplayparameter("EFPTrafficJam", "AverageFrequency").ToString()
        Me.TextBox120.Text = freeplayparameter("EFPTrafficJam", "Worth").ToString()
        Me.TextBox122.Text = freeplayparameter("EFPTrafficJam", "NumCarsStart").ToString()
        Me.TextBox136.Text = freeplayparameter("EFPTrafficJam", "NumCarsFinish").ToString()
        Me.TextBox135.Text = freeplayparameter("EFPTrafficJam", "CountdownTime").ToString()

        Me.TextBox145.Text = freeplayparameter("EFPHydrantDamaged", "AverageFrequency").ToString()
        Me.TextBox144.Text = freeplayparameter("EFPHydrantDamaged", "Worth").ToString()

        Me.TextBox118.Text = freeplayparameter("EFPSaboteur", "AverageFrequency").ToString()
        Me.TextBox117.Text = freeplayparameter("EFPSaboteur", "Worth").ToString()
        Me.TextBox116.Text = freeplayparameter("EFPSaboteur", "MinDurationBetweenEventsOffset").ToString()
        Me.TextBox137.Text = freeplayparameter("EFPSaboteur", "SaboteurTime").ToString()
        Me.TextBox138.Text = freeplayparameter("EFPSaboteur", "WaitTime").ToString()
        Me.TextBox139.Text = freeplayparameter("EFPSaboteur", "AverageTimeTillExplode").ToString()

        Me.TextBox142.Text = freeplayparameter("EFPSniper", "AverageFrequency").ToString()
        Me.TextBox141.Text = freeplayparameter("EFPSniper", "Worth").ToString()
        Me.TextBox140.Text = freeplayparameter("EFPSniper", "MinDurationBetweenEventsOffset").ToString()

        Me.TextBox160.Text = freeplayparameter("EFPElectricShock", "AverageFrequency").ToString()
        Me.TextBox159.Text = freeplayparameter("EFPElectricShock", "Worth").ToString()
        Me.TextBox158.Text = freeplayparameter("EFPElectricShock", "AreaRadius").ToString()

        Me.TextBox147.Text = freeplayparameter("EFPMissingPerson", "AverageFrequency").ToString()
        Me.TextBox146.Text = freeplayparameter("EFPMissingPerson", "Worth").ToString()
        Me.TextBox143.Text = freeplayparameter("EFPMissingPerson", "InjureFactor").ToString()

        Me.TextBox150.Text = freeplayparameter("EFPHomicide", "AverageFrequency").ToString()
        Me.TextBox149.Text = freeplayparameter("EFPHomicide", "Worth").ToString()
        Me.TextBox148.Text = freeplayparameter("EFPHomicide", "AttractorRadius").ToString()

        Me.TextBox153.Text = freeplayparameter("EFPRadioactiveCloud", "AverageFrequency").ToString()
        Me.TextBox152.Text = freeplayparameter("EFPRadioactiveCloud", "Worth").ToString()
        Me.TextBox151.Text = freeplayparameter("EFPRadioactiveCloud", "ContaminationRadius").ToString()

        Me.TextBox156.Text = freeplayparameter("EFPZombie", "AverageFrequency").ToString()
        Me.TextBox155.Text = freeplayparameter("EFPZombie", "Worth").ToString()
        ' The IgnoreDate values are shown exactly as ToString renders them; they get no special
        ' date formatting here.
        Me.TextBox154.Text = freeplayparameter("EFPZombie", "IgnoreDate").ToString()

        Me.TextBox115.Text = freeplayparameter("EFPSylvester", "AverageFrequency").ToString()
        Me.TextBox114.Text = freeplayparameter("EFPSylvester", "Worth").ToString()
        Me.TextBox97.Text = freeplayparameter("EFPSylvester", "Duration").ToString()
        Me.TextBox157.Text = freeplayparameter("EFPSylvester", "IgnoreDate").ToString()
    End Sub

    ''' <summary>
    ''' Resets the 48 extra-event text boxes to the field values of a newly created
    ''' freeplayparamssettings. The checkboxes are left alone, so which events are enabled does not
    ''' change. Nothing is sent from here; the defaults only take effect when savechanges_d later
    ''' reads these boxes.
    ''' </summary>
    Sub setdefaults_d()
        If isdeluxe = False Then
            Exit Sub
        End If

        ' A new instance is created on every call, and its fields are read directly.
        Dim ds As New freeplayparamssettings

        ' Fields are assigned straight to Text, using the same box-to-event pairing as
        ' savechanges_d, so applying defaults and then saving sends them under the matching keys.
        Me.TextBox130.Text = ds.birdflufrequency
        Me.TextBox129.Text = ds.birdfluworth
        Me.TextBox128.Text = ds.birdflucontamrange

        Me.TextBox126.Text = ds.hailworth
        Me.TextBox127.Text = ds.hailfrequency
        Me.TextBox125.Text = ds.hailminvictims
        Me.TextBox131.Text = ds.hailmaxvictims
        ' This fills the Hail MinDamagedVehicles box, TextBox133, which savechanges_d sends under
        ' that key.
        Me.TextBox133.Text = ds.mailmindamage
        Me.TextBox132.Text = ds.hailmaxdamage

        Me.TextBox124.Text = ds.amokdrivefrequency
        Me.TextBox123.Text = ds.amokdriveworth
        Me.TextBox119.Text = ds.amokdriveminduration
        Me.TextBox134.Text = ds.amokdrivepathdistance

        Me.TextBox121.Text = ds.trafficjamfrequency
        Me.TextBox120.Text = ds.trafficjamworth
        Me.TextBox122.Text = ds.trafficjamnumcarsstart
        Me.TextBox136.Text = ds.trafficjamnumcarsfinish
        Me.TextBox135.Text = ds.trafficjamcountdown

        Me.TextBox145.Text = ds.hydrantfrequency
        Me.TextBox144.Text = ds.hydrantworth

        Me.TextBox118.Text = ds.sabotagefrequency
        Me.TextBox117.Text = ds.sabotageworth
        Me.TextBox116.Text = ds.sabotageminduration
        Me.TextBox137.Text = ds.sabotagetime
        Me.TextBox138.Text = ds.sabotagewait
        Me.TextBox139.Text = ds.sabotageexplode

        Me.TextBox142.Text = ds.sniperfrequency
        Me.TextBox141.Text = ds.sniperworth
        Me.TextBox140.Text = ds.sniperminduration

        Me.TextBox160.Text = ds.electricshockfrequency
        Me.TextBox159.Text = ds.electricshockworth
        Me.TextBox158.Text = ds.electricshockradius

        Me.TextBox147.Text = ds.missingfrequency
        Me.TextBox146.Text = ds.missingworth
        Me.TextBox143.Text = ds.missinginjure

        Me.TextBox150.Text = ds.homocidefrequency
        Me.TextBox149.Text = ds.homocideworth
        Me.TextBox148.Text = ds.homocideattract

        Me.TextBox153.Text = ds.cloudfrequency
        Me.TextBox152.Text = ds.cloudworth
        Me.TextBox151.Text = ds.cloudcontam

        Me.TextBox156.Text = ds.zombiefrequency
        Me.TextBox155.Text = ds.zombieworth
        Me.TextBox154.Text = ds.zombieignoredate

        ' TextBox97 belongs to EFPSylvester even though its number falls among the base-event
        ' boxes.
        Me.TextBox115.Text = ds.sylvesterfrequency
        Me.TextBox114.Text = ds.sylvesterworth
        Me.TextBox97.Text = ds.sylvesterduration
        Me.TextBox157.Text = ds.sylvesterignoredate
    End Sub

    ''' <summary>
    ''' Checks all 13 extra-event boxes, the same set that savechanges_d reads at its end. The base
    ''' CheckBox1–31 are untouched, and nothing is sent here.
    ''' </summary>
    Sub selectall_d()
        If isdeluxe = False Then
            Exit Sub
        End If
        Me.CheckBox37.Checked = True
        Me.CheckBox36.Checked = True
        Me.CheckBox35.Checked = True
        Me.CheckBox34.Checked = True
        Me.CheckBox39.Checked = True
        Me.CheckBox33.Checked = True
        Me.CheckBox38.Checked = True
        Me.CheckBox44.Checked = True
        Me.CheckBox40.Checked = True
        Me.CheckBox41.Checked = True
        Me.CheckBox42.Checked = True
        Me.CheckBox43.Checked = True
        Me.CheckBox32.Checked = True
    End Sub

    ''' <summary>
    ''' Clears the same 13 checkboxes that selectall_d sets; the text values stay as they are.
    ''' </summary>
    Sub deselectall_d()
        If isdeluxe = False Then
            Exit Sub
        End If
        Me.CheckBox37.Checked = False
        Me.CheckBox36.Checked = False
        Me.CheckBox35.Checked = False
        Me.CheckBox34.Checked = False
        Me.CheckBox39.Checked = False
        Me.CheckBox33.Checked = False
        Me.CheckBox38.Checked = False
        Me.CheckBox44.Checked = False
        Me.CheckBox40.Checked = False
        Me.CheckBox41.Checked = False
        Me.CheckBox42.Checked = False
        Me.CheckBox43.Checked = False
        Me.CheckBox32.Checked = False
    End Sub

    ''' <summary>
    ''' Sends the base settings, then the on/off state of the 31 base events, then their values.
    ''' Unlike the _d methods it has no isdeluxe check, so it always runs. Text goes out
    ''' unvalidated, except that the budget is multiplied below.
    ''' </summary>
    Sub savechanges()
        ' StartBudget is sent before MaxBudget is computed. If the multiplication fails, the start
        ' budget has already gone out but nothing after it has.
        writebasefreeplayparameter("StartBudget", Me.TextBox1.Text)
        ' MaxBudget has no box of its own: it is always the start budget times 1.5, so 20000 sends
        ' 30000 and 333 sends 499.5. Visual Basic converts the text to Double for the
        ' multiplication. Text that is not numeric throws at this point, and every later call in
        ' this method is skipped.
        writebasefreeplayparameter("MaxBudget", Me.TextBox1.Text * 1.5)
        ' Earnings is passed as text with no arithmetic, so no conversion happens for it in this
        ' method.
        writebasefreeplayparameter("Earnings", Me.TextBox2.Text)
        ' TextBox95 holds the start time, which is why the event value boxes below jump from 94 to
        ' 96.
        writebasefreeplayparameter("starttime", Me.TextBox95.Text)

        ' Base events use CheckBox1 through CheckBox31, one each, in exactly this list order.
        seteventstatus("EFPEventFall", Me.CheckBox1.Checked)
        seteventstatus("EFPEventShock", Me.CheckBox2.Checked)
        seteventstatus("EFPEventCirculatoryCollapse", Me.CheckBox3.Checked)
        seteventstatus("EFPEventFoodPoisoning", Me.CheckBox4.Checked)
        seteventstatus("EFPEventHeartAttack", Me.CheckBox5.Checked)
        seteventstatus("EFPEventStroke", Me.CheckBox6.Checked)
        seteventstatus("EFPEventFlashStrike", Me.CheckBox7.Checked)
        seteventstatus("EFPRandomFire", Me.CheckBox8.Checked)
        seteventstatus("EFPEventCigarette", Me.CheckBox9.Checked)
        seteventstatus("EFPEventShopLifting", Me.CheckBox10.Checked)
        seteventstatus("EFPEventCarTheft", Me.CheckBox11.Checked)
        seteventstatus("EFPEventCarAccident", Me.CheckBox12.Checked)
        seteventstatus("EFPRabidDog", Me.CheckBox13.Checked)
        seteventstatus("EFPEventTrafficLightFailure", Me.CheckBox14.Checked)
        seteventstatus("EFPEventRailwayCrossingFailure", Me.CheckBox15.Checked)
        seteventstatus("EFPRowdy", Me.CheckBox16.Checked)
        seteventstatus("EFPBomber", Me.CheckBox17.Checked)
        seteventstatus("EFPHostageTaking", Me.CheckBox18.Checked)
        seteventstatus("EFPArsonist", Me.CheckBox19.Checked)
        seteventstatus("EFPDemonstration", Me.CheckBox20.Checked)
        seteventstatus("EFPBankRobbery", Me.CheckBox21.Checked)
        seteventstatus("EFPPickpocketing", Me.CheckBox22.Checked)
        seteventstatus("EFPEventSuicideDrowning", Me.CheckBox23.Checked)
        seteventstatus("EFPEventSuicideTrack", Me.CheckBox24.Checked)
        seteventstatus("EFPEventSuicideWindow", Me.CheckBox25.Checked)
        seteventstatus("EFPEventCivilcarDefect", Me.CheckBox26.Checked)
        seteventstatus("EFPGasExplosion", Me.CheckBox27.Checked)
        seteventstatus("EFPEventShortCircuit", Me.CheckBox28.Checked)
        seteventstatus("EFPRunningAmok", Me.CheckBox29.Checked)
        seteventstatus("EFPBecomingMurderer", Me.CheckBox30.Checked)
        seteventstatus("EFPEarthquake", Me.CheckBox31.Checked)

        ' EFPEventFall takes AverageFrequency from TextBox3 and Worth from TextBox4. From
        ' EFPEventShock onward the pattern flips: the odd box is Worth and the even box is
        ' AverageFrequency.
        writefreeplayparameter("EFPEventFall", "AverageFrequency", Me.TextBox3.Text)
        writefreeplayparameter("EFPEventFall", "Worth", Me.TextBox4.Text)
        writefreeplayparameter("EFPEventShock", "Worth", Me.TextBox5.Text)
        writefreeplayparameter("EFPEventShock", "AverageFrequency", Me.TextBox6.Text)
        writefreeplayparameter("EFPEventCirculatoryCollapse", "Worth", Me.TextBox7.Text)
        writefreeplayparameter("EFPEventCirculatoryCollapse", "AverageFrequency", Me.TextBox8.Text)
        writefreeplayparameter("EFPEventFoodPoisoning", "Worth", Me.TextBox9.Text)
        writefreeplayparameter("EFPEventFoodPoisoning", "AverageFrequency", Me.TextBox10.Text)
        writefreeplayparameter("EFPEventHeartAttack", "Worth", Me.TextBox11.Text)
        writefreeplayparameter("EFPEventHeartAttack", "AverageFrequency", Me.TextBox12.Text)
        writefreeplayparameter("EFPEventStroke", "Worth", Me.TextBox13.Text)
        writefreeplayparameter("EFPEventStroke", "AverageFrequency", Me.TextBox14.Text)
        writefreeplayparameter("EFPEventFlashStrike", "Worth", Me.TextBox15.Text)
        writefreeplayparameter("EFPEventFlashStrike", "AverageFrequency", Me.TextBox16.Text)
        writefreeplayparameter("EFPRandomFire", "Worth", Me.TextBox17.Text)
        writefreeplayparameter("EFPRandomFire", "AverageFrequency", Me.TextBox18.Text)
        writefreeplayparameter("EFPEventCigarette", "Worth", Me.TextBox19.Text)
        writefreeplayparameter("EFPEventCigarette", "AverageFrequency", Me.TextBox20.Text)
        writefreeplayparameter("EFPEventShopLifting", "Worth", Me.TextBox21.Text)
        writefreeplayparameter("EFPEventShopLifting", "AverageFrequency", Me.TextBox22.Text)
        writefreeplayparameter("EFPEventCarTheft", "Worth", Me.TextBox23.Text)
        writefreeplayparameter("EFPEventCarTheft", "AverageFrequency", Me.TextBox24.Text)
        writefreeplayparameter("EFPEventCarAccident", "Worth", Me.TextBox25.Text)
        writefreeplayparameter("EFPEventCarAccident", "AverageFrequency", Me.TextBox26.Text)
        writefreeplayparameter("EFPRabidDog", "Worth", Me.TextBox27.Text)
        writefreeplayparameter("EFPRabidDog", "AverageFrequency", Me.TextBox28.Text)
        writefreeplayparameter("EFPEventTrafficLightFailure", "Worth", Me.TextBox29.Text)
        writefreeplayparameter("EFPEventTrafficLightFailure", "AverageFrequency", Me.TextBox30.Text)
        writefreeplayparameter("EFPEventRailwayCrossingFailure", "Worth", Me.TextBox31.Text)
        writefreeplayparameter("EFPEventRailwayCrossingFailure", "AverageFrequency", Me.TextBox32.Text)
        writefreeplayparameter("EFPRowdy", "Worth", Me.TextBox33.Text)
        writefreeplayparameter("EFPRowdy", "AverageFrequency", Me.TextBox34.Text)
        ' EFPBomber and EFPDemonstration break the Worth/AverageFrequency pattern, because their
        ' slots here hold other keys. Their Worth and AverageFrequency come later, from
        ' TextBox80–81 and TextBox88–89.
        writefreeplayparameter("EFPBomber", "MinBombTime", Me.TextBox35.Text)
        writefreeplayparameter("EFPBomber", "MaxBombTime", Me.TextBox36.Text)
        writefreeplayparameter("EFPHostageTaking", "Worth", Me.TextBox37.Text)
        writefreeplayparameter("EFPHostageTaking", "AverageFrequency", Me.TextBox38.Text)
        writefreeplayparameter("EFPArsonist", "Worth", Me.TextBox39.Text)
        writefreeplayparameter("EFPArsonist", "AverageFrequency", Me.TextBox40.Text)
        ' Demonstration's two timing keys take TextBox41 and TextBox42, the slots where the
        ' pattern would put Worth and AverageFrequency.
        writefreeplayparameter("EFPDemonstration", "MaxMolCockTime", Me.TextBox41.Text)
        writefreeplayparameter("EFPDemonstration", "CalmDownTime", Me.TextBox42.Text)
        writefreeplayparameter("EFPBankRobbery", "Worth", Me.TextBox43.Text)
        writefreeplayparameter("EFPBankRobbery", "AverageFrequency", Me.TextBox44.Text)
        writefreeplayparameter("EFPPickpocketing", "Worth", Me.TextBox45.Text)
        writefreeplayparameter("EFPPickpocketing", "AverageFrequency", Me.TextBox46.Text)
        writefreeplayparameter("EFPEventSuicideDrowning", "Worth", Me.TextBox47.Text)
        writefreeplayparameter("EFPEventSuicideDrowning", "AverageFrequency", Me.TextBox48.Text)
        writefreeplayparameter("EFPEventSuicideTrack", "Worth", Me.TextBox49.Text)
        writefreeplayparameter("EFPEventSuicideTrack", "AverageFrequency", Me.TextBox50.Text)
        writefreeplayparameter("EFPEventSuicideWindow", "Worth", Me.TextBox51.Text)
        writefreeplayparameter("EFPEventSuicideWindow", "AverageFrequency", Me.TextBox52.Text)
        writefreeplayparameter("EFPEventCivilcarDefect", "Worth", Me.TextBox53.Text)
        writefreeplayparameter("EFPEventCivilcarDefect", "AverageFrequency", Me.TextBox54.Text)
        writefreeplayparameter("EFPGasExplosion", "Worth", Me.TextBox55.Text)
        writefreeplayparameter("EFPGasExplosion", "AverageFrequency", Me.TextBox56.Text)
        writefreeplayparameter("EFPEventShortCircuit", "Worth", Me.TextBox57.Text)
        writefreeplayparameter("EFPEventShortCircuit", "AverageFrequency", Me.TextBox58.Text)
        writefreeplayparameter("EFPRunningAmok", "Worth", Me.TextBox59.Text)
        writefreeplayparameter("EFPRunningAmok", "AverageFrequency", Me.TextBox60.Text)
        writefreeplayparameter("EFPBecomingMurderer", "Worth", Me.TextBox61.Text)
        writefreeplayparameter("EFPBecomingMurderer", "AverageFrequency", Me.TextBox62.Text)
        writefreeplayparameter("EFPEarthquake", "Worth", Me.TextBox63.Text)
        writefreeplayparameter("EFPEarthquake", "AverageFrequency", Me.TextBox64.Text)
        ' A second pass sends each event's extra keys, starting at TextBox65. It follows the same
        ' event order as the first pass and skips events that have no extra keys.
        writefreeplayparameter("EFPEventFlashStrike", "DamageRadius", Me.TextBox65.Text)
        writefreeplayparameter("EFPEventCigarette", "MaxDropDistance", Me.TextBox66.Text)
        ' EFPEventShopLifting has four extra keys in TextBox67–70, and IsArmed is sent as raw text
        ' like the numeric fields.
        writefreeplayparameter("EFPEventShopLifting", "IsArmed", Me.TextBox67.Text)
        writefreeplayparameter("EFPEventShopLifting", "VictimWaitTime", Me.TextBox68.Text)
        writefreeplayparameter("EFPEventShopLifting", "VictimMoveDistance", Me.TextBox69.Text)
        writefreeplayparameter("EFPEventShopLifting", "VictimWaveTime", Me.TextBox70.Text)
        writefreeplayparameter("EFPEventCarTheft", "MaxRadius", Me.TextBox71.Text)
        writefreeplayparameter("EFPEventCarAccident", "LifeDrain", Me.TextBox72.Text)
        writefreeplayparameter("EFPEventCarAccident", "SafetyRadius", Me.TextBox73.Text)
        writefreeplayparameter("EFPRabidDog", "MaxDistance", Me.TextBox74.Text)
        writefreeplayparameter("EFPRabidDog", "Resistance", Me.TextBox75.Text)
        writefreeplayparameter("EFPRowdy", "MaxDistance", Me.TextBox76.Text)
        writefreeplayparameter("EFPRowdy", "Resistance", Me.TextBox77.Text)
        writefreeplayparameter("EFPBomber", "MaxDistance", Me.TextBox78.Text)
        writefreeplayparameter("EFPBomber", "Armed", Me.TextBox79.Text)
        ' Bomber's Worth and AverageFrequency come from TextBox80 and TextBox81, after its
        ' distance and armed keys.
        writefreeplayparameter("EFPBomber", "Worth", Me.TextBox80.Text)
        writefreeplayparameter("EFPBomber", "AverageFrequency", Me.TextBox81.Text)
        writefreeplayparameter("EFPHostageTaking", "MaxDistance", Me.TextBox82.Text)
        writefreeplayparameter("EFPHostageTaking", "TimeFlightCar", Me.TextBox83.Text)
        writefreeplayparameter("EFPArsonist", "MaxDistance", Me.TextBox84.Text)
        writefreeplayparameter("EFPArsonist", "TimeToNextArson", Me.TextBox85.Text)
        writefreeplayparameter("EFPDemonstration", "MaxDemonstrants", Me.TextBox86.Text)
        writefreeplayparameter("EFPDemonstration", "MaxDistance", Me.TextBox87.Text)
        ' Demonstration's Worth and AverageFrequency sit between its MaxDistance and
        ' MaxAttractRadius boxes.
        writefreeplayparameter("EFPDemonstration", "Worth", Me.TextBox88.Text)
        writefreeplayparameter("EFPDemonstration", "AverageFrequency", Me.TextBox89.Text)
        writefreeplayparameter("EFPDemonstration", "MaxAttractRadius", Me.TextBox90.Text)
        writefreeplayparameter("EFPBankRobbery", "MaxDistance", Me.TextBox91.Text)
        writefreeplayparameter("EFPBankRobbery", "TimeInBank", Me.TextBox92.Text)
        writefreeplayparameter("EFPPickpocketing", "MaxDistance", Me.TextBox93.Text)
        writefreeplayparameter("EFPPickpocketing", "Armed", Me.TextBox94.Text)

        ' TextBox97 is skipped in this run because savechanges_d uses it for EFPSylvester
        ' Duration.
        writefreeplayparameter("EFPEventSuicideTrack", "ChanceChangeMind", Me.TextBox96.Text)
        writefreeplayparameter("EFPEventSuicideWindow", "WaitingTime", Me.TextBox98.Text)
        writefreeplayparameter("EFPEventSuicideWindow", "ChanceChangeMind", Me.TextBox99.Text)
        writefreeplayparameter("EFPEventCivilcarDefect", "AverageTimeTillExplode", Me.TextBox100.Text)
        writefreeplayparameter("EFPEventShortCircuit", "InjureInhousePersons", Me.TextBox101.Text)
        writefreeplayparameter("EFPEventShortCircuit", "BurnHouse", Me.TextBox102.Text)
        ' EFPRunningAmok's six extra keys in TextBox103–108 form the longest run of extra keys for
        ' one event.
        writefreeplayparameter("EFPRunningAmok", "ShotResistance", Me.TextBox103.Text)
        writefreeplayparameter("EFPRunningAmok", "ReactionRange", Me.TextBox104.Text)
        writefreeplayparameter("EFPRunningAmok", "SightAngle", Me.TextBox105.Text)
        writefreeplayparameter("EFPRunningAmok", "ShotDuration", Me.TextBox106.Text)
        writefreeplayparameter("EFPRunningAmok", "ShootPower", Me.TextBox107.Text)
        writefreeplayparameter("EFPRunningAmok", "Spread", Me.TextBox108.Text)
        writefreeplayparameter("EFPBecomingMurderer", "MaxDistanceToVictim", Me.TextBox109.Text)
        ' Earthquake's four extra keys finish the method, and they are sent as text like the rest.
        writefreeplayparameter("EFPEarthquake", "AverageNumberOfInjuredPersons", Me.TextBox110.Text)
        writefreeplayparameter("EFPEarthquake", "AverageNumberOfBurningHouses", Me.TextBox111.Text)
        writefreeplayparameter("EFPEarthquake", "CameraShakeStrength", Me.TextBox112.Text)
        writefreeplayparameter("EFPEarthquake", "CameraShakeDuration", Me.TextBox113.Text)

    End Sub
End Class
