Partial Public Class Gauges
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim StateGauge5 As New Steware.Wincontrol.Gauges.StateGauge() 'New StateGauge
        Dim Indicator1 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator2 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator3 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator4 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator5 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator6 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator7 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator8 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator9 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator10 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator11 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator12 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator13 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator14 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator15 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator16 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator17 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator18 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator19 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator20 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator21 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator22 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator23 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator24 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator25 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator26 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator27 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator28 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator29 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator30 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator31 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator32 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator33 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator34 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator35 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator36 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator37 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator38 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator39 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator40 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim State1 As New Steware.Wincontrol.Gauges.State() 'New State
        Dim StateGauge6 As New Steware.Wincontrol.Gauges.StateGauge() 'New StateGauge
        Dim Indicator41 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator42 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator43 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator44 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator45 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator46 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator47 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator48 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator49 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator50 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator51 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator52 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator53 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator54 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator55 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator56 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator57 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator58 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator59 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator60 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator61 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator62 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator63 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator64 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator65 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator66 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator67 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator68 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator69 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator70 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator71 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator72 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator73 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator74 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator75 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator76 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator77 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator78 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator79 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator80 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim State2 As New Steware.Wincontrol.Gauges.State() 'New State
        Dim StateGauge7 As New Steware.Wincontrol.Gauges.StateGauge() 'New StateGauge
        Dim Indicator81 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator82 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator83 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator84 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator85 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator86 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator87 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator88 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator89 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator90 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator91 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator92 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator93 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator94 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator95 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator96 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator97 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator98 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator99 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator100 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator101 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator102 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator103 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator104 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator105 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator106 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator107 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator108 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator109 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator110 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator111 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator112 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator113 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator114 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator115 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator116 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator117 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator118 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator119 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator120 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim State3 As New Steware.Wincontrol.Gauges.State() 'New State
        Dim StateGauge8 As New Steware.Wincontrol.Gauges.StateGauge() 'New StateGauge
        Dim Indicator121 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator122 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator123 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator124 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator125 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator126 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator127 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator128 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator129 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator130 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator131 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator132 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator133 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim Indicator134 As New Steware.Wincontrol.Gauges.Indicator() 'New Indicator
        Dim State4 As New Steware.Wincontrol.Gauges.State() 'New State

        '
        'StateGauge2
        '
        StateGauge5.BackColor = System.Drawing.Color.Transparent
        StateGauge5.IndicatorOffset = New System.Drawing.Point(0, 0)
        Indicator1.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator1.Name = "Indicator"
        Indicator1.ShadowOffset = 2
        Indicator2.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator2.Minimum = 2.5
        Indicator2.Name = "Indicator0"
        Indicator2.ShadowOffset = 2
        Indicator3.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator3.Minimum = 5
        Indicator3.Name = "Indicator1"
        Indicator3.ShadowOffset = 2
        Indicator4.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator4.Minimum = 7.5
        Indicator4.Name = "Indicator2"
        Indicator4.ShadowOffset = 2
        Indicator5.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator5.Minimum = 10
        Indicator5.Name = "Indicator3"
        Indicator5.ShadowOffset = 2
        Indicator6.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator6.Minimum = 12.5
        Indicator6.Name = "Indicator4"
        Indicator6.ShadowOffset = 2
        Indicator7.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator7.Minimum = 15
        Indicator7.Name = "Indicator5"
        Indicator7.ShadowOffset = 2
        Indicator8.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator8.Minimum = 17.5
        Indicator8.Name = "Indicator6"
        Indicator8.ShadowOffset = 2
        Indicator9.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator9.Minimum = 20
        Indicator9.Name = "Indicator7"
        Indicator9.ShadowOffset = 2
        Indicator10.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator10.Minimum = 22.5
        Indicator10.Name = "Indicator8"
        Indicator10.ShadowOffset = 2
        Indicator11.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator11.Minimum = 25
        Indicator11.Name = "Indicator9"
        Indicator11.ShadowOffset = 2
        Indicator12.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator12.Minimum = 27.5
        Indicator12.Name = "Indicator10"
        Indicator12.ShadowOffset = 2
        Indicator13.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator13.Minimum = 30
        Indicator13.Name = "Indicator11"
        Indicator13.ShadowOffset = 2
        Indicator14.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator14.Minimum = 32.5
        Indicator14.Name = "Indicator12"
        Indicator14.ShadowOffset = 2
        Indicator15.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator15.Minimum = 35
        Indicator15.Name = "Indicator13"
        Indicator15.ShadowOffset = 2
        Indicator16.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator16.Minimum = 37.5
        Indicator16.Name = "Indicator14"
        Indicator16.ShadowOffset = 2
        Indicator17.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator17.Minimum = 40
        Indicator17.Name = "Indicator15"
        Indicator17.ShadowOffset = 2
        Indicator18.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator18.Minimum = 42.5
        Indicator18.Name = "Indicator16"
        Indicator18.ShadowOffset = 2
        Indicator19.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator19.Minimum = 45
        Indicator19.Name = "Indicator17"
        Indicator19.ShadowOffset = 2
        Indicator20.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator20.Minimum = 47.5
        Indicator20.Name = "Indicator18"
        Indicator20.ShadowOffset = 2
        Indicator21.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator21.Minimum = 50
        Indicator21.Name = "Indicator19"
        Indicator21.ShadowOffset = 2
        Indicator22.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator22.Minimum = 52.5
        Indicator22.Name = "Indicator20"
        Indicator22.ShadowOffset = 2
        Indicator23.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator23.Minimum = 55
        Indicator23.Name = "Indicator21"
        Indicator23.ShadowOffset = 2
        Indicator24.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator24.Minimum = 57.5
        Indicator24.Name = "Indicator22"
        Indicator24.ShadowOffset = 2
        Indicator25.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator25.Minimum = 60
        Indicator25.Name = "Indicator23"
        Indicator25.ShadowOffset = 2
        Indicator26.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator26.Minimum = 62.5
        Indicator26.Name = "Indicator24"
        Indicator26.ShadowOffset = 2
        Indicator27.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator27.Minimum = 65
        Indicator27.Name = "Indicator25"
        Indicator27.ShadowOffset = 2
        Indicator28.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator28.Minimum = 67.5
        Indicator28.Name = "Indicator26"
        Indicator28.ShadowOffset = 2
        Indicator29.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator29.Minimum = 70
        Indicator29.Name = "Indicator27"
        Indicator29.ShadowOffset = 2
        Indicator30.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator30.Minimum = 72.5
        Indicator30.Name = "Indicator28"
        Indicator30.ShadowOffset = 2
        Indicator31.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator31.Minimum = 75
        Indicator31.Name = "Indicator29"
        Indicator31.ShadowOffset = 2
        Indicator32.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator32.Minimum = 77.5
        Indicator32.Name = "Indicator30"
        Indicator32.ShadowOffset = 2
        Indicator33.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator33.Minimum = 80
        Indicator33.Name = "Indicator31"
        Indicator33.ShadowOffset = 2
        Indicator34.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator34.Minimum = 82.5
        Indicator34.Name = "Indicator32"
        Indicator34.ShadowOffset = 2
        Indicator35.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator35.Minimum = 85
        Indicator35.Name = "Indicator33"
        Indicator35.ShadowOffset = 2
        Indicator36.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator36.Minimum = 87.5
        Indicator36.Name = "Indicator34"
        Indicator36.ShadowOffset = 2
        Indicator37.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator37.Minimum = 90
        Indicator37.Name = "Indicator35"
        Indicator37.ShadowOffset = 2
        Indicator38.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator38.Minimum = 92.5
        Indicator38.Name = "Indicator36"
        Indicator38.ShadowOffset = 2
        Indicator39.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator39.Minimum = 95
        Indicator39.Name = "Indicator37"
        Indicator39.ShadowOffset = 2
        Indicator40.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator40.Minimum = 97.5
        Indicator40.Name = "Indicator38"
        Indicator40.ShadowOffset = 2
        StateGauge5.Indicators.Add(Indicator1)
        StateGauge5.Indicators.Add(Indicator2)
        StateGauge5.Indicators.Add(Indicator3)
        StateGauge5.Indicators.Add(Indicator4)
        StateGauge5.Indicators.Add(Indicator5)
        StateGauge5.Indicators.Add(Indicator6)
        StateGauge5.Indicators.Add(Indicator7)
        StateGauge5.Indicators.Add(Indicator8)
        StateGauge5.Indicators.Add(Indicator9)
        StateGauge5.Indicators.Add(Indicator10)
        StateGauge5.Indicators.Add(Indicator11)
        StateGauge5.Indicators.Add(Indicator12)
        StateGauge5.Indicators.Add(Indicator13)
        StateGauge5.Indicators.Add(Indicator14)
        StateGauge5.Indicators.Add(Indicator15)
        StateGauge5.Indicators.Add(Indicator16)
        StateGauge5.Indicators.Add(Indicator17)
        StateGauge5.Indicators.Add(Indicator18)
        StateGauge5.Indicators.Add(Indicator19)
        StateGauge5.Indicators.Add(Indicator20)
        StateGauge5.Indicators.Add(Indicator21)
        StateGauge5.Indicators.Add(Indicator22)
        StateGauge5.Indicators.Add(Indicator23)
        StateGauge5.Indicators.Add(Indicator24)
        StateGauge5.Indicators.Add(Indicator25)
        StateGauge5.Indicators.Add(Indicator26)
        StateGauge5.Indicators.Add(Indicator27)
        StateGauge5.Indicators.Add(Indicator28)
        StateGauge5.Indicators.Add(Indicator29)
        StateGauge5.Indicators.Add(Indicator30)
        StateGauge5.Indicators.Add(Indicator31)
        StateGauge5.Indicators.Add(Indicator32)
        StateGauge5.Indicators.Add(Indicator33)
        StateGauge5.Indicators.Add(Indicator34)
        StateGauge5.Indicators.Add(Indicator35)
        StateGauge5.Indicators.Add(Indicator36)
        StateGauge5.Indicators.Add(Indicator37)
        StateGauge5.Indicators.Add(Indicator38)
        StateGauge5.Indicators.Add(Indicator39)
        StateGauge5.Indicators.Add(Indicator40)
        StateGauge5.IndicatorSetMode = Steware.WinControl.Gauges.IndicatorSetMode.Even
        StateGauge5.Location = New Steware.WinControl.Gauges.GaugeLocation(36, 2)
        StateGauge5.Name = "StateGauge"
        StateGauge5.Orientation = Steware.WinControl.Gauges.OrientationStyle.Vertical
        StateGauge5.Size = New Steware.WinControl.Gauges.GaugeSize(27, 96)
        State1.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        State1.Name = "State"
        StateGauge5.States.Add(State1)
        StateGauge5.Value = 20
        StateGauge6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        StateGauge6.IndicatorOffset = New System.Drawing.Point(0, 0)
        Indicator41.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator41.Name = "Indicator"
        Indicator41.ShadowOffset = 2
        Indicator42.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator42.Minimum = 2.5
        Indicator42.Name = "Indicator0"
        Indicator42.ShadowOffset = 2
        Indicator43.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator43.Minimum = 5
        Indicator43.Name = "Indicator1"
        Indicator43.ShadowOffset = 2
        Indicator44.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator44.Minimum = 7.5
        Indicator44.Name = "Indicator2"
        Indicator44.ShadowOffset = 2
        Indicator45.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator45.Minimum = 10
        Indicator45.Name = "Indicator3"
        Indicator45.ShadowOffset = 2
        Indicator46.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator46.Minimum = 12.5
        Indicator46.Name = "Indicator4"
        Indicator46.ShadowOffset = 2
        Indicator47.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator47.Minimum = 15
        Indicator47.Name = "Indicator5"
        Indicator47.ShadowOffset = 2
        Indicator48.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator48.Minimum = 17.5
        Indicator48.Name = "Indicator6"
        Indicator48.ShadowOffset = 2
        Indicator49.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator49.Minimum = 20
        Indicator49.Name = "Indicator7"
        Indicator49.ShadowOffset = 2
        Indicator50.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator50.Minimum = 22.5
        Indicator50.Name = "Indicator8"
        Indicator50.ShadowOffset = 2
        Indicator51.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator51.Minimum = 25
        Indicator51.Name = "Indicator9"
        Indicator51.ShadowOffset = 2
        Indicator52.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator52.Minimum = 27.5
        Indicator52.Name = "Indicator10"
        Indicator52.ShadowOffset = 2
        Indicator53.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator53.Minimum = 30
        Indicator53.Name = "Indicator11"
        Indicator53.ShadowOffset = 2
        Indicator54.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator54.Minimum = 32.5
        Indicator54.Name = "Indicator12"
        Indicator54.ShadowOffset = 2
        Indicator55.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator55.Minimum = 35
        Indicator55.Name = "Indicator13"
        Indicator55.ShadowOffset = 2
        Indicator56.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator56.Minimum = 37.5
        Indicator56.Name = "Indicator14"
        Indicator56.ShadowOffset = 2
        Indicator57.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator57.Minimum = 40
        Indicator57.Name = "Indicator15"
        Indicator57.ShadowOffset = 2
        Indicator58.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator58.Minimum = 42.5
        Indicator58.Name = "Indicator16"
        Indicator58.ShadowOffset = 2
        Indicator59.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator59.Minimum = 45
        Indicator59.Name = "Indicator17"
        Indicator59.ShadowOffset = 2
        Indicator60.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator60.Minimum = 47.5
        Indicator60.Name = "Indicator18"
        Indicator60.ShadowOffset = 2
        Indicator61.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator61.Minimum = 50
        Indicator61.Name = "Indicator19"
        Indicator61.ShadowOffset = 2
        Indicator62.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator62.Minimum = 52.5
        Indicator62.Name = "Indicator20"
        Indicator62.ShadowOffset = 2
        Indicator63.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator63.Minimum = 55
        Indicator63.Name = "Indicator21"
        Indicator63.ShadowOffset = 2
        Indicator64.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator64.Minimum = 57.5
        Indicator64.Name = "Indicator22"
        Indicator64.ShadowOffset = 2
        Indicator65.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator65.Minimum = 60
        Indicator65.Name = "Indicator23"
        Indicator65.ShadowOffset = 2
        Indicator66.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator66.Minimum = 62.5
        Indicator66.Name = "Indicator24"
        Indicator66.ShadowOffset = 2
        Indicator67.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator67.Minimum = 65
        Indicator67.Name = "Indicator25"
        Indicator67.ShadowOffset = 2
        Indicator68.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator68.Minimum = 67.5
        Indicator68.Name = "Indicator26"
        Indicator68.ShadowOffset = 2
        Indicator69.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator69.Minimum = 70
        Indicator69.Name = "Indicator27"
        Indicator69.ShadowOffset = 2
        Indicator70.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator70.Minimum = 72.5
        Indicator70.Name = "Indicator28"
        Indicator70.ShadowOffset = 2
        Indicator71.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator71.Minimum = 75
        Indicator71.Name = "Indicator29"
        Indicator71.ShadowOffset = 2
        Indicator72.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator72.Minimum = 77.5
        Indicator72.Name = "Indicator30"
        Indicator72.ShadowOffset = 2
        Indicator73.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator73.Minimum = 80
        Indicator73.Name = "Indicator31"
        Indicator73.ShadowOffset = 2
        Indicator74.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator74.Minimum = 82.5
        Indicator74.Name = "Indicator32"
        Indicator74.ShadowOffset = 2
        Indicator75.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator75.Minimum = 85
        Indicator75.Name = "Indicator33"
        Indicator75.ShadowOffset = 2
        Indicator76.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator76.Minimum = 87.5
        Indicator76.Name = "Indicator34"
        Indicator76.ShadowOffset = 2
        Indicator77.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator77.Minimum = 90
        Indicator77.Name = "Indicator35"
        Indicator77.ShadowOffset = 2
        Indicator78.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator78.Minimum = 92.5
        Indicator78.Name = "Indicator36"
        Indicator78.ShadowOffset = 2
        Indicator79.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator79.Minimum = 95
        Indicator79.Name = "Indicator37"
        Indicator79.ShadowOffset = 2
        Indicator80.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator80.Minimum = 97.5
        Indicator80.Name = "Indicator38"
        Indicator80.ShadowOffset = 2
        StateGauge6.Indicators.Add(Indicator41)
        StateGauge6.Indicators.Add(Indicator42)
        StateGauge6.Indicators.Add(Indicator43)
        StateGauge6.Indicators.Add(Indicator44)
        StateGauge6.Indicators.Add(Indicator45)
        StateGauge6.Indicators.Add(Indicator46)
        StateGauge6.Indicators.Add(Indicator47)
        StateGauge6.Indicators.Add(Indicator48)
        StateGauge6.Indicators.Add(Indicator49)
        StateGauge6.Indicators.Add(Indicator50)
        StateGauge6.Indicators.Add(Indicator51)
        StateGauge6.Indicators.Add(Indicator52)
        StateGauge6.Indicators.Add(Indicator53)
        StateGauge6.Indicators.Add(Indicator54)
        StateGauge6.Indicators.Add(Indicator55)
        StateGauge6.Indicators.Add(Indicator56)
        StateGauge6.Indicators.Add(Indicator57)
        StateGauge6.Indicators.Add(Indicator58)
        StateGauge6.Indicators.Add(Indicator59)
        StateGauge6.Indicators.Add(Indicator60)
        StateGauge6.Indicators.Add(Indicator61)
        StateGauge6.Indicators.Add(Indicator62)
        StateGauge6.Indicators.Add(Indicator63)
        StateGauge6.Indicators.Add(Indicator64)
        StateGauge6.Indicators.Add(Indicator65)
        StateGauge6.Indicators.Add(Indicator66)
        StateGauge6.Indicators.Add(Indicator67)
        StateGauge6.Indicators.Add(Indicator68)
        StateGauge6.Indicators.Add(Indicator69)
        StateGauge6.Indicators.Add(Indicator70)
        StateGauge6.Indicators.Add(Indicator71)
        StateGauge6.Indicators.Add(Indicator72)
        StateGauge6.Indicators.Add(Indicator73)
        StateGauge6.Indicators.Add(Indicator74)
        StateGauge6.Indicators.Add(Indicator75)
        StateGauge6.Indicators.Add(Indicator76)
        StateGauge6.Indicators.Add(Indicator77)
        StateGauge6.Indicators.Add(Indicator78)
        StateGauge6.Indicators.Add(Indicator79)
        StateGauge6.Indicators.Add(Indicator80)
        StateGauge6.IndicatorSetMode = Steware.WinControl.Gauges.IndicatorSetMode.Even
        StateGauge6.Location = New Steware.WinControl.Gauges.GaugeLocation(6, 2)
        StateGauge6.Name = "StateGauge0"
        StateGauge6.Orientation = Steware.WinControl.Gauges.OrientationStyle.Vertical
        StateGauge6.Size = New Steware.WinControl.Gauges.GaugeSize(27, 96)
        State2.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        State2.Name = "State"
        StateGauge6.States.Add(State2)
        StateGauge6.Value = 30
        StateGauge7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        StateGauge7.IndicatorOffset = New System.Drawing.Point(0, 0)
        Indicator81.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator81.Name = "Indicator"
        Indicator81.ShadowOffset = 2
        Indicator82.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator82.Minimum = 2.5
        Indicator82.Name = "Indicator0"
        Indicator82.ShadowOffset = 2
        Indicator83.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator83.Minimum = 5
        Indicator83.Name = "Indicator1"
        Indicator83.ShadowOffset = 2
        Indicator84.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator84.Minimum = 7.5
        Indicator84.Name = "Indicator2"
        Indicator84.ShadowOffset = 2
        Indicator85.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator85.Minimum = 10
        Indicator85.Name = "Indicator3"
        Indicator85.ShadowOffset = 2
        Indicator86.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator86.Minimum = 12.5
        Indicator86.Name = "Indicator4"
        Indicator86.ShadowOffset = 2
        Indicator87.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator87.Minimum = 15
        Indicator87.Name = "Indicator5"
        Indicator87.ShadowOffset = 2
        Indicator88.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator88.Minimum = 17.5
        Indicator88.Name = "Indicator6"
        Indicator88.ShadowOffset = 2
        Indicator89.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator89.Minimum = 20
        Indicator89.Name = "Indicator7"
        Indicator89.ShadowOffset = 2
        Indicator90.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator90.Minimum = 22.5
        Indicator90.Name = "Indicator8"
        Indicator90.ShadowOffset = 2
        Indicator91.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator91.Minimum = 25
        Indicator91.Name = "Indicator9"
        Indicator91.ShadowOffset = 2
        Indicator92.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator92.Minimum = 27.5
        Indicator92.Name = "Indicator10"
        Indicator92.ShadowOffset = 2
        Indicator93.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator93.Minimum = 30
        Indicator93.Name = "Indicator11"
        Indicator93.ShadowOffset = 2
        Indicator94.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator94.Minimum = 32.5
        Indicator94.Name = "Indicator12"
        Indicator94.ShadowOffset = 2
        Indicator95.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator95.Minimum = 35
        Indicator95.Name = "Indicator13"
        Indicator95.ShadowOffset = 2
        Indicator96.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator96.Minimum = 37.5
        Indicator96.Name = "Indicator14"
        Indicator96.ShadowOffset = 2
        Indicator97.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator97.Minimum = 40
        Indicator97.Name = "Indicator15"
        Indicator97.ShadowOffset = 2
        Indicator98.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator98.Minimum = 42.5
        Indicator98.Name = "Indicator16"
        Indicator98.ShadowOffset = 2
        Indicator99.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator99.Minimum = 45
        Indicator99.Name = "Indicator17"
        Indicator99.ShadowOffset = 2
        Indicator100.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator100.Minimum = 47.5
        Indicator100.Name = "Indicator18"
        Indicator100.ShadowOffset = 2
        Indicator101.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator101.Minimum = 50
        Indicator101.Name = "Indicator19"
        Indicator101.ShadowOffset = 2
        Indicator102.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator102.Minimum = 52.5
        Indicator102.Name = "Indicator20"
        Indicator102.ShadowOffset = 2
        Indicator103.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator103.Minimum = 55
        Indicator103.Name = "Indicator21"
        Indicator103.ShadowOffset = 2
        Indicator104.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator104.Minimum = 57.5
        Indicator104.Name = "Indicator22"
        Indicator104.ShadowOffset = 2
        Indicator105.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator105.Minimum = 60
        Indicator105.Name = "Indicator23"
        Indicator105.ShadowOffset = 2
        Indicator106.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator106.Minimum = 62.5
        Indicator106.Name = "Indicator24"
        Indicator106.ShadowOffset = 2
        Indicator107.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator107.Minimum = 65
        Indicator107.Name = "Indicator25"
        Indicator107.ShadowOffset = 2
        Indicator108.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator108.Minimum = 67.5
        Indicator108.Name = "Indicator26"
        Indicator108.ShadowOffset = 2
        Indicator109.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator109.Minimum = 70
        Indicator109.Name = "Indicator27"
        Indicator109.ShadowOffset = 2
        Indicator110.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator110.Minimum = 72.5
        Indicator110.Name = "Indicator28"
        Indicator110.ShadowOffset = 2
        Indicator111.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator111.Minimum = 75
        Indicator111.Name = "Indicator29"
        Indicator111.ShadowOffset = 2
        Indicator112.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator112.Minimum = 77.5
        Indicator112.Name = "Indicator30"
        Indicator112.ShadowOffset = 2
        Indicator113.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator113.Minimum = 80
        Indicator113.Name = "Indicator31"
        Indicator113.ShadowOffset = 2
        Indicator114.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator114.Minimum = 82.5
        Indicator114.Name = "Indicator32"
        Indicator114.ShadowOffset = 2
        Indicator115.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator115.Minimum = 85
        Indicator115.Name = "Indicator33"
        Indicator115.ShadowOffset = 2
        Indicator116.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator116.Minimum = 87.5
        Indicator116.Name = "Indicator34"
        Indicator116.ShadowOffset = 2
        Indicator117.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator117.Minimum = 90
        Indicator117.Name = "Indicator35"
        Indicator117.ShadowOffset = 2
        Indicator118.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator118.Minimum = 92.5
        Indicator118.Name = "Indicator36"
        Indicator118.ShadowOffset = 2
        Indicator119.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator119.Minimum = 95
        Indicator119.Name = "Indicator37"
        Indicator119.ShadowOffset = 2
        Indicator120.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator120.Minimum = 97.5
        Indicator120.Name = "Indicator38"
        Indicator120.ShadowOffset = 2
        StateGauge7.Indicators.Add(Indicator81)
        StateGauge7.Indicators.Add(Indicator82)
        StateGauge7.Indicators.Add(Indicator83)
        StateGauge7.Indicators.Add(Indicator84)
        StateGauge7.Indicators.Add(Indicator85)
        StateGauge7.Indicators.Add(Indicator86)
        StateGauge7.Indicators.Add(Indicator87)
        StateGauge7.Indicators.Add(Indicator88)
        StateGauge7.Indicators.Add(Indicator89)
        StateGauge7.Indicators.Add(Indicator90)
        StateGauge7.Indicators.Add(Indicator91)
        StateGauge7.Indicators.Add(Indicator92)
        StateGauge7.Indicators.Add(Indicator93)
        StateGauge7.Indicators.Add(Indicator94)
        StateGauge7.Indicators.Add(Indicator95)
        StateGauge7.Indicators.Add(Indicator96)
        StateGauge7.Indicators.Add(Indicator97)
        StateGauge7.Indicators.Add(Indicator98)
        StateGauge7.Indicators.Add(Indicator99)
        StateGauge7.Indicators.Add(Indicator100)
        StateGauge7.Indicators.Add(Indicator101)
        StateGauge7.Indicators.Add(Indicator102)
        StateGauge7.Indicators.Add(Indicator103)
        StateGauge7.Indicators.Add(Indicator104)
        StateGauge7.Indicators.Add(Indicator105)
        StateGauge7.Indicators.Add(Indicator106)
        StateGauge7.Indicators.Add(Indicator107)
        StateGauge7.Indicators.Add(Indicator108)
        StateGauge7.Indicators.Add(Indicator109)
        StateGauge7.Indicators.Add(Indicator110)
        StateGauge7.Indicators.Add(Indicator111)
        StateGauge7.Indicators.Add(Indicator112)
        StateGauge7.Indicators.Add(Indicator113)
        StateGauge7.Indicators.Add(Indicator114)
        StateGauge7.Indicators.Add(Indicator115)
        StateGauge7.Indicators.Add(Indicator116)
        StateGauge7.Indicators.Add(Indicator117)
        StateGauge7.Indicators.Add(Indicator118)
        StateGauge7.Indicators.Add(Indicator119)
        StateGauge7.Indicators.Add(Indicator120)
        StateGauge7.IndicatorSetMode = Steware.WinControl.Gauges.IndicatorSetMode.Even
        StateGauge7.Location = New Steware.WinControl.Gauges.GaugeLocation(67, 2)
        StateGauge7.Name = "StateGauge1"
        StateGauge7.Orientation = Steware.WinControl.Gauges.OrientationStyle.Vertical
        StateGauge7.Size = New Steware.WinControl.Gauges.GaugeSize(27, 96)
        State3.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        State3.Name = "State"
        StateGauge7.States.Add(State3)
        StateGauge7.Value = 50
        Me.StateGauge2.StateGauges.Add(StateGauge5)
        Me.StateGauge2.StateGauges.Add(StateGauge6)
        Me.StateGauge2.StateGauges.Add(StateGauge7)
        Me.StateGauge2.TabIndex = 78
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.DimGray
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(18, 10)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(306, 386)
        Me.Label39.TabIndex = 71
        '
        'StateGauge4
        '
        Me.StateGauge4.AutoRedraw = False
        Me.StateGauge4.BackFrame.BackColor = System.Drawing.Color.Gray
        Me.StateGauge4.BackFrame.BackGradientEndColor = System.Drawing.Color.White
        Me.StateGauge4.BackFrame.BackGradientStyle = Steware.WinControl.Gauges.GradientStyle.RadialFromRight
        Me.StateGauge4.BackFrame.BorderStyle = Steware.WinControl.Gauges.GaugeBorderStyle.Raised
        Me.StateGauge4.BackFrame.BorderWidth = 0
        Me.StateGauge4.BackFrame.FrameInWidth = 1
        Me.StateGauge4.BackFrame.FrameLight = System.Drawing.Color.White
        Me.StateGauge4.BackFrame.FrameOutWidth = 2
        Me.StateGauge4.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.StateGauge4.BackFrame.GlassEffect = Steware.WinControl.Gauges.GlassEffectStyle.Bottom
        Me.StateGauge4.BackFrame.Style = Steware.WinControl.Gauges.BackFrameStyle.Circular
        Me.StateGauge4.Location = New System.Drawing.Point(218, 204)
        Me.StateGauge4.Name = "StateGauge4"
        Me.StateGauge4.Size = New System.Drawing.Size(444, 268)
        StateGauge8.Alignment = Steware.WinControl.Gauges.AlignmentStyle.Far
        StateGauge8.BackColor = System.Drawing.Color.Transparent
        StateGauge8.IndicatorOffset = New System.Drawing.Point(0, 0)
        Indicator121.BorderWidth = 0
        Indicator121.Color = System.Drawing.Color.DarkGreen
        Indicator121.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Indicator121.Length = 10
        Indicator121.Minimum = 9
        Indicator121.Name = "Indicator"
        Indicator121.ShadowOffset = 2
        Indicator122.BorderWidth = 0
        Indicator122.Color = System.Drawing.Color.DarkGreen
        Indicator122.Length = 11
        Indicator122.Minimum = 10
        Indicator122.Name = "Indicator0"
        Indicator122.ShadowOffset = 2
        Indicator123.BorderWidth = 0
        Indicator123.Color = System.Drawing.Color.DarkGreen
        Indicator123.Length = 13
        Indicator123.Minimum = 11
        Indicator123.Name = "Indicator1"
        Indicator123.ShadowOffset = 2
        Indicator124.BorderWidth = 0
        Indicator124.Color = System.Drawing.Color.DarkGreen
        Indicator124.Length = 16
        Indicator124.Minimum = 13
        Indicator124.Name = "Indicator2"
        Indicator124.ShadowOffset = 2
        Indicator125.BorderWidth = 0
        Indicator125.Color = System.Drawing.Color.DarkGreen
        Indicator125.Length = 20
        Indicator125.Minimum = 16
        Indicator125.Name = "Indicator3"
        Indicator125.ShadowOffset = 2
        Indicator126.BorderWidth = 0
        Indicator126.Color = System.Drawing.Color.DarkGreen
        Indicator126.Length = 25
        Indicator126.Minimum = 20
        Indicator126.Name = "Indicator4"
        Indicator126.ShadowOffset = 2
        Indicator127.BorderWidth = 0
        Indicator127.Color = System.Drawing.Color.DarkGreen
        Indicator127.Length = 31
        Indicator127.Minimum = 25
        Indicator127.Name = "Indicator5"
        Indicator127.ShadowOffset = 2
        Indicator128.BorderWidth = 0
        Indicator128.Color = System.Drawing.Color.DarkGreen
        Indicator128.Length = 38
        Indicator128.Minimum = 31
        Indicator128.Name = "Indicator6"
        Indicator128.ShadowOffset = 2
        Indicator129.BorderWidth = 0
        Indicator129.Color = System.Drawing.Color.DarkGreen
        Indicator129.Length = 46
        Indicator129.Minimum = 38
        Indicator129.Name = "Indicator7"
        Indicator129.ShadowOffset = 2
        Indicator130.BorderWidth = 0
        Indicator130.Color = System.Drawing.Color.DarkGreen
        Indicator130.Length = 55
        Indicator130.Minimum = 46
        Indicator130.Name = "Indicator8"
        Indicator130.ShadowOffset = 2
        Indicator131.BorderWidth = 0
        Indicator131.Color = System.Drawing.Color.DarkGreen
        Indicator131.Length = 65
        Indicator131.Minimum = 55
        Indicator131.Name = "Indicator9"
        Indicator131.ShadowOffset = 2
        Indicator132.BorderWidth = 0
        Indicator132.Color = System.Drawing.Color.DarkGreen
        Indicator132.Length = 76
        Indicator132.Minimum = 65
        Indicator132.Name = "Indicator10"
        Indicator132.ShadowOffset = 2
        Indicator133.BorderWidth = 0
        Indicator133.Color = System.Drawing.Color.DarkGreen
        Indicator133.Length = 88
        Indicator133.Minimum = 76
        Indicator133.Name = "Indicator11"
        Indicator133.ShadowOffset = 2
        Indicator134.BorderWidth = 0
        Indicator134.Color = System.Drawing.Color.DarkGreen
        Indicator134.Minimum = 88
        Indicator134.Name = "Indicator13"
        Indicator134.ShadowOffset = 2
        StateGauge8.Indicators.Add(Indicator121)
        StateGauge8.Indicators.Add(Indicator122)
        StateGauge8.Indicators.Add(Indicator123)
        StateGauge8.Indicators.Add(Indicator124)
        StateGauge8.Indicators.Add(Indicator125)
        StateGauge8.Indicators.Add(Indicator126)
        StateGauge8.Indicators.Add(Indicator127)
        StateGauge8.Indicators.Add(Indicator128)
        StateGauge8.Indicators.Add(Indicator129)
        StateGauge8.Indicators.Add(Indicator130)
        StateGauge8.Indicators.Add(Indicator131)
        StateGauge8.Indicators.Add(Indicator132)
        StateGauge8.Indicators.Add(Indicator133)
        StateGauge8.Indicators.Add(Indicator134)
        StateGauge8.IndicatorSetMode = Steware.WinControl.Gauges.IndicatorSetMode.Even
        StateGauge8.Location = New Steware.WinControl.Gauges.GaugeLocation(4, 8)
        StateGauge8.Name = "StateGauge"
        StateGauge8.Size = New Steware.WinControl.Gauges.GaugeSize(92, 86)
        State4.Color = System.Drawing.Color.Lime
        State4.Name = "State"
        StateGauge8.States.Add(State4)
        StateGauge8.Value = 50
        Me.StateGauge4.StateGauges.Add(StateGauge8)
        Me.StateGauge4.TabIndex = 78
        '
        'timLiGauge2
        '
        Me.timLiGauge2.Interval = 300
        '
        'timAnnularGauge1
        '
        Me.timAnnularGauge1.Interval = 200
        '
        'timNumGauge1
        '
        Me.timNumGauge1.Interval = 500
        '
        'timNumGauge2
        '
        Me.timNumGauge2.Interval = 200
        '
        'timStaGauge1
        '
        Me.timStaGauge1.Interval = 200
        '
        'timStaGauge2
        '
        Me.timStaGauge2.Interval = 500
        '
        'palLabel
        '
        Me.palLabel.BackColor = System.Drawing.SystemColors.Control
        Me.palLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.palLabel.Controls.Add(Me.txtLabelText)
        Me.palLabel.Controls.Add(Me.Label40)
        Me.palLabel.Controls.Add(Me.Label41)
        Me.palLabel.Controls.Add(Me.hscLabelAngle)
        Me.palLabel.Controls.Add(Me.gauLabel)
        Me.palLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.palLabel.Location = New System.Drawing.Point(154, 104)
        Me.palLabel.Name = "palLabel"
        Me.palLabel.Size = New System.Drawing.Size(683, 494)
        Me.palLabel.TabIndex = 68
        Me.palLabel.Visible = False
        '
        'txtLabelText
        '
        Me.txtLabelText.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLabelText.Location = New System.Drawing.Point(508, 170)
        Me.txtLabelText.Name = "txtLabelText"
        Me.txtLabelText.Size = New System.Drawing.Size(84, 21)
        Me.txtLabelText.TabIndex = 3
        Me.txtLabelText.Text = "Label"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(466, 172)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(46, 16)
        Me.Label40.TabIndex = 4
        Me.Label40.Text = "Text:"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(466, 138)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(46, 16)
        Me.Label41.TabIndex = 2
        Me.Label41.Text = "Angle:"
        '
        'hscLabelAngle
        '
        Me.hscLabelAngle.LargeChange = 1
        Me.hscLabelAngle.Location = New System.Drawing.Point(508, 136)
        Me.hscLabelAngle.Maximum = 360
    End Sub

End Class
