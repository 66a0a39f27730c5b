' Loads a freeplay parameters XML file chosen by the user into this form's text boxes and check
' boxes, and can reset those controls to built-in defaults. Form Load calls loadfile, which stores
' the chosen path in em4freeplay and then runs getcurrents, refreshes isdeluxe, and calls
' loadevents_d and getcurrents_d. getcurrents and setDefaults fill the same fixed controls, one
' from the file and one from a freeplayparamssettings instance, so each text box number means the
' same parameter in both. The select-all, select-none, reset and save buttons each run their own
' step and then a matching _d routine.
Imports System.IO
Partial Public Class freeplayparams
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies every value from the current file (em4freeplay) into the controls. It never parses or
    ''' range-checks anything: each value is shown as the text that basefreeplayparameter or
    ''' freeplayparameter returns, and the user edits that text directly.
    ''' </summary>
    Sub getcurrents()
        ' Treats the text "False" from any of these three reads as a sign that the file cannot be
        ' used. The check only looks at start time, start budget and the fall event's frequency,
        ' so a file that passes can still yield "False" for any other box filled below.
        If basefreeplayparameter("starttime").ToString = "False" Or basefreeplayparameter("StartBudget").ToString = "False" Or freeplayparameter("EFPEventFall", "AverageFrequency").ToString = "False" Then
            MsgBox("There is a problem with this file.", MsgBoxStyle.OkOnly, "File problem")
            ' Calls loadfile, which shows the dialog again and, on OK, runs getcurrents on the new
            ' file. When it returns, execution continues here and fills the controls a second time
            ' from the newly chosen em4freeplay, so both passes show the same file. If the user
            ' cancels, loadfile ends the program and control never comes back here.
            loadfile()
        End If
        ' Base values sit outside any event. They go straight into the boxes: TextBox1 holds the
        ' start budget, TextBox2 the earnings and TextBox95 the start time. setDefaults uses the
        ' same three boxes.
        TextBox1.Text = basefreeplayparameter("StartBudget")
        TextBox2.Text = basefreeplayparameter("Earnings")
        TextBox95.Text = basefreeplayparameter("starttime")

        ' Each of the 31 event check boxes mirrors iseventenabled for one event name. CheckBox1
        ' through CheckBox31 follow the same order here, in selectall and in selectnone, so adding
        ' an event means editing all three in the same position.
        If iseventenabled("EFPEventFall") = True Then
            CheckBox1.Checked = True
        Else
            CheckBox1.Checked = False
        End If
        If iseventenabled("EFPEventShock") = True Then
            CheckBox2.Checked = True
        Else
            CheckBox2.Checked = False
        End If
        If iseventenabled("EFPEventCirculatoryCollapse") = True Then
            CheckBox3.Checked = True
        Else
            CheckBox3.Checked = False
        End If
        If iseventenabled("EFPEventFoodPoisoning") = True Then
            CheckBox4.Checked = True
        Else
            CheckBox4.Checked = False
        End If
        If iseventenabled("EFPEventHeartAttack") = True Then
            CheckBox5.Checked = True
        Else
            CheckBox5.Checked = False
        End If
        If iseventenabled("EFPEventStroke") = True Then
            CheckBox6.Checked = True
        Else
            CheckBox6.Checked = False
        End If
        If iseventenabled("EFPEventFlashStrike") = True Then
            CheckBox7.Checked = True
        Else
            CheckBox7.Checked = False
        End If
        If iseventenabled("EFPRandomFire") = True Then
            CheckBox8.Checked = True
        Else
            CheckBox8.Checked = False
        End If
        If iseventenabled("EFPEventCigarette") = True Then
            CheckBox9.Checked = True
        Else
            CheckBox9.Checked = False
        End If
        If iseventenabled("EFPEventShopLifting") = True Then
            CheckBox10.Checked = True
        Else
            CheckBox10.Checked = False
        End If
        If iseventenabled("EFPEventCarTheft") = True Then
            CheckBox11.Checked = True
        Else
            CheckBox11.Checked = False
        End If
        If iseventenabled("EFPEventCarAccident") = True Then
            CheckBox12.Checked = True
        Else
            CheckBox12.Checked = False
        End If
        If iseventenabled("EFPRabidDog") = True Then
            CheckBox13.Checked = True
        Else
            CheckBox13.Checked = False
        End If
        If iseventenabled("EFPEventTrafficLightFailure") = True Then
            CheckBox14.Checked = True
        Else
            CheckBox14.Checked = False
        End If
        If iseventenabled("EFPEventRailwayCrossingFailure") = True Then
            CheckBox15.Checked = True
        Else
            CheckBox15.Checked = False
        End If
        If iseventenabled("EFPRowdy") = True Then
            CheckBox16.Checked = True
        Else
            CheckBox16.Checked = False
        End If
        If iseventenabled("EFPBomber") = True Then
            CheckBox17.Checked = True
        Else
            CheckBox17.Checked = False
        End If
        If iseventenabled("EFPHostageTaking") = True Then
            CheckBox18.Checked = True
        Else
            CheckBox18.Checked = False
        End If
        If iseventenabled("EFPArsonist") = True Then
            CheckBox19.Checked = True
        Else
            CheckBox19.Checked = False
        End If
        If iseventenabled("EFPDemonstration") = True Then
            CheckBox20.Checked = True
        Else
            CheckBox20.Checked = False
        End If
        If iseventenabled("EFPBankRobbery") = True Then
            CheckBox21.Checked = True
        Else
            CheckBox21.Checked = False
        End If
        If iseventenabled("EFPPickpocketing") = True Then
            CheckBox22.Checked = True
        Else
            CheckBox22.Checked = False
        End If
        If iseventenabled("EFPEventSuicideDrowning") = True Then
            CheckBox23.Checked = True
        Else
            CheckBox23.Checked = False
        End If
        If iseventenabled("EFPEventSuicideTrack") = True Then
            CheckBox24.Checked = True
        Else
            CheckBox24.Checked = False
        End If
        If iseventenabled("EFPEventSuicideWindow") = True Then
            CheckBox25.Checked = True
        Else
            CheckBox25.Checked = False
        End If
        If iseventenabled("EFPEventCivilcarDefect") = True Then
            CheckBox26.Checked = True
        Else
            CheckBox26.Checked = False
        End If
        If iseventenabled("EFPGasExplosion") = True Then
            CheckBox27.Checked = True
        Else
            CheckBox27.Checked = False
        End If
        If iseventenabled("EFPEventShortCircuit") = True Then
            CheckBox28.Checked = True
        Else
            CheckBox28.Checked = False
        End If
        If iseventenabled("EFPRunningAmok") = True Then
            CheckBox29.Checked = True
        Else
            CheckBox29.Checked = False
        End If
        If iseventenabled("EFPBecomingMurderer") = True Then
            CheckBox30.Checked = True
        Else
            CheckBox30.Checked = False
        End If
        If iseventenabled("EFPEarthquake") = True Then
            CheckBox31.Checked = True
        Else
            CheckBox31.Checked = False
        End If
        'fallen
        TextBox3.Text = (freeplayparameter("EFPEventFall", "AverageFrequency")).ToString
        ' The fall pair is laid out as frequency in the odd box and worth in the even box.
        ' setDefaults uses the same layout, fallenfrequency into TextBox3 and fallenworth into
        ' TextBox4.
        TextBox4.Text = (freeplayparameter("EFPEventFall", "Worth")).ToString
        'shock
        TextBox5.Text = (freeplayparameter("EFPEventShock", "Worth")).ToString
        ' From the shock event on, the odd box holds Worth and the even box holds
        ' AverageFrequency, the reverse of the fall pair. For example, TextBox5 is shock Worth and
        ' TextBox6 is shock AverageFrequency.
        TextBox6.Text = (freeplayparameter("EFPEventShock", "AverageFrequency")).ToString
        'cardiac
        TextBox7.Text = (freeplayparameter("EFPEventCirculatoryCollapse", "Worth")).ToString
        ' Every pair in this block uses the same two attribute names with a different event key.
        ' The key passed to freeplayparameter must match the one passed to iseventenabled for the
        ' matching check box.
        TextBox8.Text = (freeplayparameter("EFPEventCirculatoryCollapse", "AverageFrequency")).ToString
        'poisoning
        TextBox9.Text = (freeplayparameter("EFPEventFoodPoisoning", "Worth")).ToString
        TextBox10.Text = (freeplayparameter("EFPEventFoodPoisoning", "AverageFrequency")).ToString
        'heart
        TextBox11.Text = (freeplayparameter("EFPEventHeartAttack", "Worth")).ToString
        TextBox12.Text = (freeplayparameter("EFPEventHeartAttack", "AverageFrequency")).ToString
        'stroke
        TextBox13.Text = (freeplayparameter("EFPEventStroke", "Worth")).ToString
        TextBox14.Text = (freeplayparameter("EFPEventStroke", "AverageFrequency")).ToString
        'lightning
        TextBox15.Text = (freeplayparameter("EFPEventFlashStrike", "Worth")).ToString
        TextBox16.Text = (freeplayparameter("EFPEventFlashStrike", "AverageFrequency")).ToString
        'random fire
        TextBox17.Text = (freeplayparameter("EFPRandomFire", "Worth")).ToString
        TextBox18.Text = (freeplayparameter("EFPRandomFire", "AverageFrequency")).ToString
        'cigarette
        TextBox19.Text = (freeplayparameter("EFPEventCigarette", "Worth")).ToString
        TextBox20.Text = (freeplayparameter("EFPEventCigarette", "AverageFrequency")).ToString
        'shoplifting
        TextBox21.Text = (freeplayparameter("EFPEventShopLifting", "Worth")).ToString
        ' Shoplifting has its Worth and frequency here. Its IsArmed and victim timing attributes
        ' appear later, in TextBox67 to TextBox70.
        TextBox22.Text = (freeplayparameter("EFPEventShopLifting", "AverageFrequency")).ToString
        'car theft
        TextBox23.Text = (freeplayparameter("EFPEventCarTheft", "Worth")).ToString
        TextBox24.Text = (freeplayparameter("EFPEventCarTheft", "AverageFrequency")).ToString
        'car accident
        TextBox25.Text = (freeplayparameter("EFPEventCarAccident", "Worth")).ToString
        TextBox26.Text = (freeplayparameter("EFPEventCarAccident", "AverageFrequency")).ToString
        'rabid dog
        TextBox27.Text = (freeplayparameter("EFPRabidDog", "Worth")).ToString
        TextBox28.Text = (freeplayparameter("EFPRabidDog", "AverageFrequency")).ToString
        'trafic
        TextBox29.Text = (freeplayparameter("EFPEventTrafficLightFailure", "Worth")).ToString
        TextBox30.Text = (freeplayparameter("EFPEventTrafficLightFailure", "AverageFrequency")).ToString
        'railway
        TextBox31.Text = (freeplayparameter("EFPEventRailwayCrossingFailure", "Worth")).ToString
        TextBox32.Text = (freeplayparameter("EFPEventRailwayCrossingFailure", "AverageFrequency")).ToString
        'fight
        TextBox33.Text = (freeplayparameter("EFPRowdy", "Worth")).ToString
        TextBox34.Text = (freeplayparameter("EFPRowdy", "AverageFrequency")).ToString
        'bomb
        TextBox35.Text = (freeplayparameter("EFPBomber", "MinBombTime")).ToString
        TextBox36.Text = (freeplayparameter("EFPBomber", "MaxBombTime")).ToString
        'hostage
        TextBox37.Text = (freeplayparameter("EFPHostageTaking", "Worth")).ToString
        TextBox38.Text = (freeplayparameter("EFPHostageTaking", "AverageFrequency")).ToString
        'arsonist
        TextBox39.Text = (freeplayparameter("EFPArsonist", "Worth")).ToString
        TextBox40.Text = (freeplayparameter("EFPArsonist", "AverageFrequency")).ToString
        'demonstration
        TextBox41.Text = (freeplayparameter("EFPDemonstration", "MaxMolCockTime")).ToString
        TextBox42.Text = (freeplayparameter("EFPDemonstration", "CalmDownTime")).ToString
        'bank
        TextBox43.Text = (freeplayparameter("EFPBankRobbery", "Worth")).ToString
        TextBox44.Text = (freeplayparameter("EFPBankRobbery", "AverageFrequency")).ToString
        'pickpocket
        TextBox45.Text = (freeplayparameter("EFPPickpocketing", "Worth")).ToString
        TextBox46.Text = (freeplayparameter("EFPPickpocketing", "AverageFrequency")).ToString
        'drowning
        TextBox47.Text = (freeplayparameter("EFPEventSuicideDrowning", "Worth")).ToString
        TextBox48.Text = (freeplayparameter("EFPEventSuicideDrowning", "AverageFrequency")).ToString
        'railway
        TextBox49.Text = (freeplayparameter("EFPEventSuicideTrack", "Worth")).ToString
        ' The comment above this pair says railway, but the key is the suicide-track event, which
        ' is separate from the railway crossing pair in TextBox31 and TextBox32.
        TextBox50.Text = (freeplayparameter("EFPEventSuicideTrack", "AverageFrequency")).ToString
        'window
        TextBox51.Text = (freeplayparameter("EFPEventSuicideWindow", "Worth")).ToString
        TextBox52.Text = (freeplayparameter("EFPEventSuicideWindow", "AverageFrequency")).ToString
        'vehicle fire
        TextBox53.Text = (freeplayparameter("EFPEventCivilcarDefect", "Worth")).ToString
        TextBox54.Text = (freeplayparameter("EFPEventCivilcarDefect", "AverageFrequency")).ToString
        'gas
        TextBox55.Text = (freeplayparameter("EFPGasExplosion", "Worth")).ToString
        TextBox56.Text = (freeplayparameter("EFPGasExplosion", "AverageFrequency")).ToString
        'electeric
        TextBox57.Text = (freeplayparameter("EFPEventShortCircuit", "Worth")).ToString
        TextBox58.Text = (freeplayparameter("EFPEventShortCircuit", "AverageFrequency")).ToString
        'gun
        TextBox59.Text = (freeplayparameter("EFPRunningAmok", "Worth")).ToString
        TextBox60.Text = (freeplayparameter("EFPRunningAmok", "AverageFrequency")).ToString
        'murder
        TextBox61.Text = (freeplayparameter("EFPBecomingMurderer", "Worth")).ToString
        TextBox62.Text = (freeplayparameter("EFPBecomingMurderer", "AverageFrequency")).ToString
        'quake
        TextBox63.Text = (freeplayparameter("EFPEarthquake", "Worth")).ToString
        ' The earthquake pair closes the Worth/frequency block. Its camera shake and damage counts
        ' follow in TextBox110 to TextBox113.
        TextBox64.Text = (freeplayparameter("EFPEarthquake", "AverageFrequency")).ToString


        'others


        TextBox65.Text = (freeplayparameter("EFPEventFlashStrike", "DamageRadius")).ToString
        TextBox66.Text = (freeplayparameter("EFPEventCigarette", "MaxDropDistance")).ToString
        ' Flag-like attributes such as IsArmed and Armed are shown as plain text rather than as
        ' check boxes, so whatever spelling the file uses is what the user sees and edits.
        TextBox67.Text = (freeplayparameter("EFPEventShopLifting", "IsArmed")).ToString
        TextBox68.Text = (freeplayparameter("EFPEventShopLifting", "VictimWaitTime")).ToString
        TextBox69.Text = (freeplayparameter("EFPEventShopLifting", "VictimMoveDistance")).ToString
        TextBox70.Text = (freeplayparameter("EFPEventShopLifting", "VictimWaveTime")).ToString
        TextBox71.Text = (freeplayparameter("EFPEventCarTheft", "MaxRadius")).ToString
        TextBox72.Text = (freeplayparameter("EFPEventCarAccident", "LifeDrain")).ToString
        TextBox73.Text = (freeplayparameter("EFPEventCarAccident", "SafetyRadius")).ToString
        TextBox74.Text = (freeplayparameter("EFPRabidDog", "MaxDistance")).ToString
        TextBox75.Text = (freeplayparameter("EFPRabidDog", "Resistance")).ToString
        TextBox76.Text = (freeplayparameter("EFPRowdy", "MaxDistance")).ToString
        TextBox77.Text = (freeplayparameter("EFPRowdy", "Resistance")).ToString
        TextBox78.Text = (freeplayparameter("EFPBomber", "MaxDistance")).ToString
        TextBox79.Text = (freeplayparameter("EFPBomber", "Armed")).ToString
        TextBox80.Text = (freeplayparameter("EFPBomber", "Worth")).ToString
        TextBox81.Text = (freeplayparameter("EFPBomber", "AverageFrequency")).ToString
        TextBox82.Text = (freeplayparameter("EFPHostageTaking", "MaxDistance")).ToString
        TextBox83.Text = (freeplayparameter("EFPHostageTaking", "TimeFlightCar")).ToString
        TextBox84.Text = (freeplayparameter("EFPArsonist", "MaxDistance")).ToString
        TextBox85.Text = (freeplayparameter("EFPArsonist", "TimeToNextArson")).ToString
        TextBox86.Text = (freeplayparameter("EFPDemonstration", "MaxDemonstrants")).ToString
        TextBox87.Text = (freeplayparameter("EFPDemonstration", "MaxDistance")).ToString
        TextBox88.Text = (freeplayparameter("EFPDemonstration", "Worth")).ToString
        TextBox89.Text = (freeplayparameter("EFPDemonstration", "AverageFrequency")).ToString
        TextBox90.Text = (freeplayparameter("EFPDemonstration", "MaxAttractRadius")).ToString
        TextBox91.Text = (freeplayparameter("EFPBankRobbery", "MaxDistance")).ToString
        TextBox92.Text = (freeplayparameter("EFPBankRobbery", "TimeInBank")).ToString
        TextBox93.Text = (freeplayparameter("EFPPickpocketing", "MaxDistance")).ToString
        TextBox94.Text = (freeplayparameter("EFPPickpocketing", "Armed")).ToString
        ' The suicide-track event contributes only ChanceChangeMind here. The suicide-window event
        ' has both WaitingTime and ChanceChangeMind below.
        TextBox96.Text = (freeplayparameter("EFPEventSuicideTrack", "ChanceChangeMind")).ToString
        TextBox98.Text = (freeplayparameter("EFPEventSuicideWindow", "WaitingTime")).ToString
        TextBox99.Text = (freeplayparameter("EFPEventSuicideWindow", "ChanceChangeMind")).ToString
        TextBox100.Text = (freeplayparameter("EFPEventCivilcarDefect", "AverageTimeTillExplode")).ToString
        TextBox101.Text = (freeplayparameter("EFPEventShortCircuit", "InjureInhousePersons")).ToString
        TextBox102.Text = (freeplayparameter("EFPEventShortCircuit", "BurnHouse")).ToString
        ' The running-amok event has six extra attributes here, TextBox103 to TextBox108.
        ' setDefaults fills the same six boxes from the gun-prefixed settings.
        TextBox103.Text = (freeplayparameter("EFPRunningAmok", "ShotResistance")).ToString
        TextBox104.Text = (freeplayparameter("EFPRunningAmok", "ReactionRange")).ToString
        TextBox105.Text = (freeplayparameter("EFPRunningAmok", "SightAngle")).ToString
        TextBox106.Text = (freeplayparameter("EFPRunningAmok", "ShotDuration")).ToString
        TextBox107.Text = (freeplayparameter("EFPRunningAmok", "ShootPower")).ToString
        TextBox108.Text = (freeplayparameter("EFPRunningAmok", "Spread")).ToString
        TextBox109.Text = (freeplayparameter("EFPBecomingMurderer", "MaxDistanceToVictim")).ToString
        TextBox110.Text = (freeplayparameter("EFPEarthquake", "AverageNumberOfInjuredPersons")).ToString
        TextBox111.Text = (freeplayparameter("EFPEarthquake", "AverageNumberOfBurningHouses")).ToString
        TextBox112.Text = (freeplayparameter("EFPEarthquake", "CameraShakeStrength")).ToString
        TextBox113.Text = (freeplayparameter("EFPEarthquake", "CameraShakeDuration")).ToString


    End Sub
    ''' <summary>
    ''' Resets the controls without reading the file. It takes every value from a new
    ''' freeplayparamssettings object, puts each into the box that getcurrents fills for the same
    ''' attribute, and finally calls selectall so every event check box ends up checked.
    ''' </summary>
    Sub setDefaults()
        ' The defaults object is created fresh on each call and is used only inside this method.
        Dim s As New freeplayparamssettings


        'start
        TextBox1.Text = (s.startingbudget)
        TextBox2.Text = (s.earnings)
        TextBox95.Text = (s.starttime)

        'fallen
        TextBox3.Text = (s.fallenfrequency)
        ' This keeps the reversed fall layout from getcurrents: frequency in TextBox3 and worth in
        ' TextBox4. Swapping either method alone would put defaults into the wrong box.
        TextBox4.Text = (s.fallenworth)
        'shock
        TextBox5.Text = (s.shockworth)
        TextBox6.Text = (s.shockfrequency)
        'cardiac
        TextBox7.Text = (s.cardiacworth)
        TextBox8.Text = (s.cardiacfrequency)
        'poisoning
        TextBox9.Text = (s.poisionworth)
        TextBox10.Text = (s.poisoningfrequency)
        'heart
        TextBox11.Text = (s.heartworth)
        TextBox12.Text = (s.heartfrequency)
        'stroke
        TextBox13.Text = (s.strokeworth)
        TextBox14.Text = (s.strokefrequency)
        'lightning
        TextBox15.Text = (s.lightningworth)
        TextBox16.Text = (s.lightningfrequency)
        'random fire
        TextBox17.Text = (s.randomfireworth)
        TextBox18.Text = (s.randomfirefrequency)
        'cigarette
        TextBox19.Text = (s.cigaretteworth)
        TextBox20.Text = (s.cigarettefrequency)
        'shoplifting
        TextBox21.Text = (s.shopliftingworth)
        TextBox22.Text = (s.shopliftingfrequency)
        'car theft
        TextBox23.Text = (s.cartheftworth)
        TextBox24.Text = (s.cartheftfrequency)
        'car accident
        TextBox25.Text = (s.caraccidentworth)
        TextBox26.Text = (s.caraccidentfrequency)
        'rabid dog
        TextBox27.Text = (s.rabiddogworth)
        TextBox28.Text = (s.rabiddogfrequency)
        'trafic
        TextBox29.Text = (s.trafficlightworth)
        TextBox30.Text = (s.trafficlightfrequency)
        'railway
        TextBox31.Text = (s.railwaylightworth)
        TextBox32.Text = (s.railwaylightfrequency)
        'fight
        TextBox33.Text = (s.fightworth)
        TextBox34.Text = (s.fightfrequency)
        'bomb
        TextBox35.Text = (s.bombminboxtime)
        ' The bomber's minimum and maximum bomb times go into the same boxes that getcurrents
        ' fills from MinBombTime and MaxBombTime.
        TextBox36.Text = (s.bombmaxbombtime)
        'hostage
        TextBox37.Text = (s.hostageworth)
        TextBox38.Text = (s.hostagefrequency)
        'arsonist
        TextBox39.Text = (s.arsonistworth)
        TextBox40.Text = (s.arsonistfrequency)
        'demonstration
        TextBox41.Text = (s.demomolotovtime)
        ' The demonstration molotov time and calm-down time fill TextBox41 and TextBox42, matching
        ' MaxMolCockTime and CalmDownTime in getcurrents.
        TextBox42.Text = (s.democalmdowntime)
        'bank
        TextBox43.Text = (s.bankworth)
        TextBox44.Text = (s.bankfrequency)
        'pickpocket
        TextBox45.Text = (s.pickpocketworth)
        TextBox46.Text = (s.pickpocketfrequency)
        'drowning
        TextBox47.Text = (s.drowningworth)
        TextBox48.Text = (s.drowningfrequency)
        'railway
        TextBox49.Text = (s.railwayworth)
        TextBox50.Text = (s.railwayfrequency)
        'window
        TextBox51.Text = (s.windowworth)
        TextBox52.Text = (s.windowfrequency)
        'vehicle fire
        TextBox53.Text = (s.vehiclefireworth)
        TextBox54.Text = (s.vehiclefirefrequency)
        'gas
        TextBox55.Text = (s.gasworth)
        TextBox56.Text = (s.gasfrequency)
        'electeric
        TextBox57.Text = (s.electricworth)
        TextBox58.Text = (s.electricfrequency)
        'gun
        TextBox59.Text = (s.gunworth)
        TextBox60.Text = (s.gunfrequency)
        'murder
        TextBox61.Text = (s.murderworth)
        TextBox62.Text = (s.murderfrequency)
        'quake
        TextBox63.Text = (s.quakeworth)
        TextBox64.Text = (s.quakefrequency)


        'others

        TextBox65.Text = (s.lightningdamageradius)
        ' The other defaults follow the getcurrents order exactly. For example, TextBox67 gets
        ' shopliftingisarmed where getcurrents reads the shoplifting IsArmed attribute.
        TextBox66.Text = (s.cigarettemaxdropdistance)
        TextBox67.Text = (s.shopliftingisarmed)
        TextBox68.Text = (s.shopliftingvictimwaittime)
        TextBox69.Text = (s.shopliftingvictimmovedistance)
        TextBox70.Text = (s.shoplifingvictimwavetime)
        TextBox71.Text = (s.cartheftmaxradius)
        TextBox72.Text = (s.caraccidentlifedrain)
        TextBox73.Text = (s.caraccidentsafetyradius)
        TextBox74.Text = (s.rabiddogmaxdistance)
        TextBox75.Text = (s.rabiddogresistance)
        TextBox76.Text = (s.fightmaxdistance)
        TextBox77.Text = (s.fightresistance)
        TextBox78.Text = (s.bombmaxdistance)
        TextBox79.Text = (s.bombisarmed)
        TextBox80.Text = (s.bombworth)
        TextBox81.Text = (s.bombfrequency)
        TextBox82.Text = (s.hostagemaxdistance)
        TextBox83.Text = (s.hostageflightcartime)
        TextBox84.Text = (s.arsonistmaxdistance)
        TextBox85.Text = (s.arsonisttimetonextarson)
        TextBox86.Text = (s.demomaxdemons)
        TextBox87.Text = (s.demomaxdistance)
        TextBox88.Text = (s.demoworth)
        TextBox89.Text = (s.demofrequency)
        TextBox90.Text = (s.demomaxattractradius)
        TextBox91.Text = (s.bankmaxdistance)
        TextBox92.Text = (s.banktimeinbank)
        TextBox93.Text = (s.pickpocketmaxdistance)
        TextBox94.Text = (s.pickpocketisarmed)
        ' TextBox96, TextBox98 and TextBox99 take the railway and window defaults, matching the
        ' suicide-track and suicide-window attributes that getcurrents reads into the same boxes.
        TextBox96.Text = (s.railwaychangeofmind)
        TextBox98.Text = (s.windowwaittime)
        TextBox99.Text = (s.windowchangeofmind)
        TextBox100.Text = (s.vehiclefiretimetillexplosion)
        TextBox101.Text = (s.electricinjurepeople)
        TextBox102.Text = (s.electricburnhouse)
        TextBox103.Text = (s.gunresistance)
        TextBox104.Text = (s.gunrange)
        TextBox105.Text = (s.gunangle)
        TextBox106.Text = (s.gunduration)
        TextBox107.Text = (s.gunpower)
        TextBox108.Text = (s.gunspread)
        TextBox109.Text = (s.murdervictim)
        TextBox110.Text = (s.quakeinjuredpersons)
        TextBox111.Text = (s.quakeburninghouse)
        TextBox112.Text = (s.quakeshakestrength)
        ' This is the last text box. The selectall call that follows checks every event box and
        ' also runs selectall_d.
        TextBox113.Text = (s.quakeshakeduration)

        ' checkboxes
        selectall()

    End Sub
    ''' <summary>
    ''' Runs setDefaults and then setdefaults_d. Because setDefaults already calls selectall,
    ''' selectall_d runs before setdefaults_d, and the file is left as it is.
    ''' </summary>
    Private Sub FreeplayParamsReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FreeplayParamsReset.Click
        setDefaults()
        setdefaults_d()

    End Sub
    ''' <summary>
    ''' Calls selectall_d first and then checks all 31 event boxes. Both the reset path and Button1
    ''' rely on this.
    ''' </summary>
    Sub selectall()
        selectall_d()
        CheckBox1.Checked = True
        CheckBox2.Checked = True
        CheckBox3.Checked = True
        CheckBox4.Checked = True
        CheckBox5.Checked = True
        CheckBox6.Checked = True
        CheckBox7.Checked = True
        CheckBox8.Checked = True
        CheckBox9.Checked = True
        CheckBox10.Checked = True
        CheckBox11.Checked = True
        CheckBox12.Checked = True
        CheckBox13.Checked = True
        CheckBox14.Checked = True
        CheckBox15.Checked = True
        CheckBox16.Checked = True
        CheckBox17.Checked = True
        CheckBox18.Checked = True
        CheckBox19.Checked = True
        CheckBox20.Checked = True
        CheckBox21.Checked = True
        CheckBox22.Checked = True
        CheckBox23.Checked = True
        CheckBox24.Checked = True
        CheckBox25.Checked = True
        CheckBox26.Checked = True
        CheckBox27.Checked = True
        CheckBox28.Checked = True
        CheckBox29.Checked = True
        CheckBox30.Checked = True
        CheckBox31.Checked = True
    End Sub
    ''' <summary>
    ''' Button1 checks every event box and triggers the matching _d step through selectall.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        selectall()
    End Sub
    ''' <summary>
    ''' The mirror of selectall: it calls deselectall_d first and then clears all 31 event boxes.
    ''' </summary>
    Sub selectnone()
        deselectall_d()
        CheckBox1.Checked = False
        CheckBox2.Checked = False
        CheckBox3.Checked = False
        CheckBox4.Checked = False
        CheckBox5.Checked = False
        CheckBox6.Checked = False
        CheckBox7.Checked = False
        CheckBox8.Checked = False
        CheckBox9.Checked = False
        CheckBox10.Checked = False
        CheckBox11.Checked = False
        CheckBox12.Checked = False
        CheckBox13.Checked = False
        CheckBox14.Checked = False
        CheckBox15.Checked = False
        CheckBox16.Checked = False
        CheckBox17.Checked = False
        CheckBox18.Checked = False
        CheckBox19.Checked = False
        CheckBox20.Checked = False
        CheckBox21.Checked = False
        CheckBox22.Checked = False
        CheckBox23.Checked = False
        CheckBox24.Checked = False
        CheckBox25.Checked = False
        CheckBox26.Checked = False
        CheckBox27.Checked = False
        CheckBox28.Checked = False
        CheckBox29.Checked = False
        CheckBox30.Checked = False
        CheckBox31.Checked = False
    End Sub
    ''' <summary>
    ''' Button2 clears every event box through selectnone.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        selectnone()
    End Sub
    ''' <summary>
    ''' Asks the user for a parameters file and then fills the form from it. It is called on form
    ''' load and again by getcurrents when a file fails its check.
    ''' </summary>
    Sub loadfile()
        Dim load As New OpenFileDialog
        ' The filter lists only files whose names match fp_params_*.xml. DefaultExt adds .xml when
        ' a typed name has no extension.
        load.Filter = "EM4 fp_params_*.xml File|fp_params_*.xml"
        load.Title = "Select your 911 First Responders fp_params_*.xml File..."
        load.DefaultExt = "xml"
        load.AutoUpgradeEnabled = True
        load.ValidateNames = True
        ' GetDirectoryName keeps only the folder part of base.ownerlocation, so a\b\c.exe gives
        ' a\b, and the dialog opens in that folder.
        Dim dir As String = Path.GetDirectoryName(base.ownerlocation)
        load.InitialDirectory = dir
        ' Any result other than OK, such as Cancel or closing the dialog, reaches End, which stops
        ' the whole application at once. The form therefore never goes on without a file.
        If load.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            em4freeplay = load.FileName
        Else
            End
        End If
        ' getcurrents runs before isdeluxe is refreshed and before the _d routines. If the file
        ' fails the check, getcurrents starts another loadfile from inside this one, and these
        ' three steps then run once for the inner call and once more here.
        getcurrents()
        ' isdeluxe is recomputed for each newly chosen file before loadevents_d and getcurrents_d
        ' run.
        isdeluxe = isdeluxeversion()
        loadevents_d()
        getcurrents_d()
    End Sub

    ''' <summary>
    ''' The file dialog appears while the form is loading. Cancelling it ends the application before
    ''' the form is shown.
    ''' </summary>
    Private Sub freeplayparams_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadfile()
    End Sub

    ''' <summary>
    ''' Runs savechanges first and then savechanges_d, the same order used when the file is loaded.
    ''' </summary>
    Private Sub FreeplayParamsSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FreeplayParamsSave.Click
        savechanges()
        savechanges_d()
    End Sub


End Class
