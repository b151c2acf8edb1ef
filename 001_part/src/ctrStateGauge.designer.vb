<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ctrStateGauge
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim StateGauge5 As Steware.Wincontrol.Gauges.StateGauge = New Steware.Wincontrol.Gauges.StateGauge
        Dim Indicator1 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator2 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator3 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator4 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator5 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator6 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator7 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator8 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator9 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator10 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator11 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator12 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator13 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator14 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator15 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator16 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator17 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator18 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator19 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator20 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator21 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator22 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator23 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator24 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator25 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator26 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator27 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator28 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator29 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator30 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator31 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator32 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator33 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator34 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator35 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator36 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator37 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator38 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator39 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator40 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim State1 As Steware.Wincontrol.Gauges.State = New Steware.Wincontrol.Gauges.State
        Dim StateGauge6 As Steware.Wincontrol.Gauges.StateGauge = New Steware.Wincontrol.Gauges.StateGauge
        Dim Indicator41 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator42 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator43 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator44 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator45 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator46 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator47 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator48 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator49 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator50 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator51 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator52 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator53 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator54 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator55 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator56 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator57 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator58 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator59 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator60 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator61 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator62 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator63 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator64 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator65 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator66 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator67 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator68 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator69 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator70 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator71 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator72 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator73 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator74 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator75 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator76 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator77 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator78 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator79 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator80 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim State2 As Steware.Wincontrol.Gauges.State = New Steware.Wincontrol.Gauges.State
        Dim StateGauge7 As Steware.Wincontrol.Gauges.StateGauge = New Steware.Wincontrol.Gauges.StateGauge
        Dim Indicator81 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator82 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator83 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator84 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator85 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator86 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator87 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator88 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator89 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator90 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator91 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator92 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator93 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator94 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator95 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator96 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator97 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator98 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator99 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator100 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator101 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator102 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator103 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator104 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator105 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator106 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator107 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator108 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator109 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator110 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator111 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator112 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator113 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator114 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator115 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator116 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator117 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator118 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator119 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator120 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim State3 As Steware.Wincontrol.Gauges.State = New Steware.Wincontrol.Gauges.State
        Dim StateGauge8 As Steware.Wincontrol.Gauges.StateGauge = New Steware.Wincontrol.Gauges.StateGauge
        Dim Indicator121 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator122 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator123 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator124 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator125 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator126 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator127 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator128 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator129 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator130 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator131 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator132 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator133 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator134 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator135 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator136 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator137 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator138 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator139 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator140 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator141 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator142 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator143 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator144 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator145 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator146 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator147 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator148 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator149 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator150 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator151 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator152 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator153 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator154 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator155 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator156 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator157 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator158 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator159 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator160 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim State4 As Steware.Wincontrol.Gauges.State = New Steware.Wincontrol.Gauges.State
        Dim StateGauge9 As Steware.Wincontrol.Gauges.StateGauge = New Steware.Wincontrol.Gauges.StateGauge
        Dim Indicator161 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator162 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator163 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator164 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator165 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator166 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator167 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator168 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator169 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator170 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator171 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator172 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator173 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator174 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator175 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator176 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator177 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator178 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator179 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator180 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator181 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator182 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator183 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator184 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator185 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator186 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator187 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator188 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator189 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator190 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator191 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator192 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator193 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator194 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator195 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator196 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator197 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator198 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator199 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator200 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim State5 As Steware.Wincontrol.Gauges.State = New Steware.Wincontrol.Gauges.State
        Dim StateGauge10 As Steware.Wincontrol.Gauges.StateGauge = New Steware.Wincontrol.Gauges.StateGauge
        Dim Indicator201 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator202 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator203 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator204 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator205 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator206 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator207 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator208 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator209 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator210 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator211 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator212 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator213 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator214 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator215 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator216 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator217 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator218 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator219 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator220 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator221 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator222 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator223 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator224 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator225 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator226 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator227 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator228 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator229 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator230 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator231 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator232 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator233 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator234 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator235 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator236 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator237 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator238 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator239 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator240 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim State6 As Steware.Wincontrol.Gauges.State = New Steware.Wincontrol.Gauges.State
        Dim StateGauge11 As Steware.Wincontrol.Gauges.StateGauge = New Steware.Wincontrol.Gauges.StateGauge
        Dim Indicator241 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim State7 As Steware.Wincontrol.Gauges.State = New Steware.Wincontrol.Gauges.State
        Dim StateGauge12 As Steware.Wincontrol.Gauges.StateGauge = New Steware.Wincontrol.Gauges.StateGauge
        Dim Indicator242 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim State8 As Steware.Wincontrol.Gauges.State = New Steware.Wincontrol.Gauges.State
        Dim StateGauge13 As Steware.Wincontrol.Gauges.StateGauge = New Steware.Wincontrol.Gauges.StateGauge
        Dim Indicator243 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim State9 As Steware.Wincontrol.Gauges.State = New Steware.Wincontrol.Gauges.State
        Dim StateGauge14 As Steware.Wincontrol.Gauges.StateGauge = New Steware.Wincontrol.Gauges.StateGauge
        Dim Indicator244 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator245 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator246 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator247 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator248 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator249 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator250 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator251 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator252 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator253 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator254 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator255 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator256 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator257 As Steware.Wincontrol.Gauges.Indicator = New Steware.Wincontrol.Gauges.Indicator
        Dim State10 As Steware.Wincontrol.Gauges.State = New Steware.Wincontrol.Gauges.State
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ctrStateGauge))
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.StateGauge1 = New Steware.Wincontrol.Gauges.Gauge
        Me.StateGauge2 = New Steware.Wincontrol.Gauges.Gauge
        Me.Label34 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.StateGauge3 = New Steware.Wincontrol.Gauges.Gauge
        Me.cobStateGauge1 = New System.Windows.Forms.ComboBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.StateGauge4 = New Steware.Wincontrol.Gauges.Gauge
        Me.timStaGauge1 = New System.Windows.Forms.Timer(Me.components)
        Me.timStaGauge2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox5.SuspendLayout()
        CType(Me.StateGauge1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateGauge2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.StateGauge3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateGauge4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.StateGauge1)
        Me.GroupBox5.Controls.Add(Me.StateGauge2)
        Me.GroupBox5.Location = New System.Drawing.Point(16, 70)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(327, 396)
        Me.GroupBox5.TabIndex = 85
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Multiple Indicators:"
        '
        'StateGauge1
        '
        Me.StateGauge1.AutoRedraw = False
        '
        'StateGauge1.BackFrame
        '
        Me.StateGauge1.BackFrame.BackColor = System.Drawing.Color.Gray
        Me.StateGauge1.BackFrame.BackGradientEndColor = System.Drawing.Color.White
        Me.StateGauge1.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.VerticalCenter
        Me.StateGauge1.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Me.StateGauge1.BackFrame.BorderWidth = 0
        Me.StateGauge1.BackFrame.FrameInWidth = 1.0!
        Me.StateGauge1.BackFrame.FrameLight = System.Drawing.Color.White
        Me.StateGauge1.BackFrame.FrameOutWidth = 2.0!
        Me.StateGauge1.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.StateGauge1.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.Ellipse
        Me.StateGauge1.Location = New System.Drawing.Point(20, 30)
        Me.StateGauge1.Name = "StateGauge1"
        Me.StateGauge1.Size = New System.Drawing.Size(140, 338)
        '
        'StateGauge1.StateGauges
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
        Indicator3.Minimum = 5.0
        Indicator3.Name = "Indicator1"
        Indicator3.ShadowOffset = 2
        Indicator4.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator4.Minimum = 7.5
        Indicator4.Name = "Indicator2"
        Indicator4.ShadowOffset = 2
        Indicator5.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator5.Minimum = 10.0
        Indicator5.Name = "Indicator3"
        Indicator5.ShadowOffset = 2
        Indicator6.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator6.Minimum = 12.5
        Indicator6.Name = "Indicator4"
        Indicator6.ShadowOffset = 2
        Indicator7.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator7.Minimum = 15.0
        Indicator7.Name = "Indicator5"
        Indicator7.ShadowOffset = 2
        Indicator8.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator8.Minimum = 17.5
        Indicator8.Name = "Indicator6"
        Indicator8.ShadowOffset = 2
        Indicator9.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator9.Minimum = 20.0
        Indicator9.Name = "Indicator7"
        Indicator9.ShadowOffset = 2
        Indicator10.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator10.Minimum = 22.5
        Indicator10.Name = "Indicator8"
        Indicator10.ShadowOffset = 2
        Indicator11.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator11.Minimum = 25.0
        Indicator11.Name = "Indicator9"
        Indicator11.ShadowOffset = 2
        Indicator12.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator12.Minimum = 27.5
        Indicator12.Name = "Indicator10"
        Indicator12.ShadowOffset = 2
        Indicator13.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator13.Minimum = 30.0
        Indicator13.Name = "Indicator11"
        Indicator13.ShadowOffset = 2
        Indicator14.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator14.Minimum = 32.5
        Indicator14.Name = "Indicator12"
        Indicator14.ShadowOffset = 2
        Indicator15.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator15.Minimum = 35.0
        Indicator15.Name = "Indicator13"
        Indicator15.ShadowOffset = 2
        Indicator16.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator16.Minimum = 37.5
        Indicator16.Name = "Indicator14"
        Indicator16.ShadowOffset = 2
        Indicator17.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator17.Minimum = 40.0
        Indicator17.Name = "Indicator15"
        Indicator17.ShadowOffset = 2
        Indicator18.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator18.Minimum = 42.5
        Indicator18.Name = "Indicator16"
        Indicator18.ShadowOffset = 2
        Indicator19.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator19.Minimum = 45.0
        Indicator19.Name = "Indicator17"
        Indicator19.ShadowOffset = 2
        Indicator20.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator20.Minimum = 47.5
        Indicator20.Name = "Indicator18"
        Indicator20.ShadowOffset = 2
        Indicator21.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator21.Minimum = 50.0
        Indicator21.Name = "Indicator19"
        Indicator21.ShadowOffset = 2
        Indicator22.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator22.Minimum = 52.5
        Indicator22.Name = "Indicator20"
        Indicator22.ShadowOffset = 2
        Indicator23.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator23.Minimum = 55.0
        Indicator23.Name = "Indicator21"
        Indicator23.ShadowOffset = 2
        Indicator24.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator24.Minimum = 57.5
        Indicator24.Name = "Indicator22"
        Indicator24.ShadowOffset = 2
        Indicator25.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator25.Minimum = 60.0
        Indicator25.Name = "Indicator23"
        Indicator25.ShadowOffset = 2
        Indicator26.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator26.Minimum = 62.5
        Indicator26.Name = "Indicator24"
        Indicator26.ShadowOffset = 2
        Indicator27.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator27.Minimum = 65.0
        Indicator27.Name = "Indicator25"
        Indicator27.ShadowOffset = 2
        Indicator28.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator28.Minimum = 67.5
        Indicator28.Name = "Indicator26"
        Indicator28.ShadowOffset = 2
        Indicator29.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator29.Minimum = 70.0
        Indicator29.Name = "Indicator27"
        Indicator29.ShadowOffset = 2
        Indicator30.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator30.Minimum = 72.5
        Indicator30.Name = "Indicator28"
        Indicator30.ShadowOffset = 2
        Indicator31.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator31.Minimum = 75.0
        Indicator31.Name = "Indicator29"
        Indicator31.ShadowOffset = 2
        Indicator32.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator32.Minimum = 77.5
        Indicator32.Name = "Indicator30"
        Indicator32.ShadowOffset = 2
        Indicator33.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator33.Minimum = 80.0
        Indicator33.Name = "Indicator31"
        Indicator33.ShadowOffset = 2
        Indicator34.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator34.Minimum = 82.5
        Indicator34.Name = "Indicator32"
        Indicator34.ShadowOffset = 2
        Indicator35.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator35.Minimum = 85.0
        Indicator35.Name = "Indicator33"
        Indicator35.ShadowOffset = 2
        Indicator36.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator36.Minimum = 87.5
        Indicator36.Name = "Indicator34"
        Indicator36.ShadowOffset = 2
        Indicator37.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator37.Minimum = 90.0
        Indicator37.Name = "Indicator35"
        Indicator37.ShadowOffset = 2
        Indicator38.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator38.Minimum = 92.5
        Indicator38.Name = "Indicator36"
        Indicator38.ShadowOffset = 2
        Indicator39.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator39.Minimum = 95.0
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
        StateGauge5.IndicatorSetMode = Steware.Wincontrol.Gauges.IndicatorSetMode.Collection
        StateGauge5.Location = New Steware.Wincontrol.Gauges.GaugeLocation(36, 2)
        StateGauge5.Name = "StateGauge"
        StateGauge5.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.Vertical
        StateGauge5.Size = New Steware.Wincontrol.Gauges.GaugeSize(27.0!, 96.0!)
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
        Indicator43.Minimum = 5.0
        Indicator43.Name = "Indicator1"
        Indicator43.ShadowOffset = 2
        Indicator44.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator44.Minimum = 7.5
        Indicator44.Name = "Indicator2"
        Indicator44.ShadowOffset = 2
        Indicator45.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator45.Minimum = 10.0
        Indicator45.Name = "Indicator3"
        Indicator45.ShadowOffset = 2
        Indicator46.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator46.Minimum = 12.5
        Indicator46.Name = "Indicator4"
        Indicator46.ShadowOffset = 2
        Indicator47.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator47.Minimum = 15.0
        Indicator47.Name = "Indicator5"
        Indicator47.ShadowOffset = 2
        Indicator48.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator48.Minimum = 17.5
        Indicator48.Name = "Indicator6"
        Indicator48.ShadowOffset = 2
        Indicator49.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator49.Minimum = 20.0
        Indicator49.Name = "Indicator7"
        Indicator49.ShadowOffset = 2
        Indicator50.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator50.Minimum = 22.5
        Indicator50.Name = "Indicator8"
        Indicator50.ShadowOffset = 2
        Indicator51.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator51.Minimum = 25.0
        Indicator51.Name = "Indicator9"
        Indicator51.ShadowOffset = 2
        Indicator52.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator52.Minimum = 27.5
        Indicator52.Name = "Indicator10"
        Indicator52.ShadowOffset = 2
        Indicator53.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator53.Minimum = 30.0
        Indicator53.Name = "Indicator11"
        Indicator53.ShadowOffset = 2
        Indicator54.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator54.Minimum = 32.5
        Indicator54.Name = "Indicator12"
        Indicator54.ShadowOffset = 2
        Indicator55.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator55.Minimum = 35.0
        Indicator55.Name = "Indicator13"
        Indicator55.ShadowOffset = 2
        Indicator56.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator56.Minimum = 37.5
        Indicator56.Name = "Indicator14"
        Indicator56.ShadowOffset = 2
        Indicator57.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator57.Minimum = 40.0
        Indicator57.Name = "Indicator15"
        Indicator57.ShadowOffset = 2
        Indicator58.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator58.Minimum = 42.5
        Indicator58.Name = "Indicator16"
        Indicator58.ShadowOffset = 2
        Indicator59.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator59.Minimum = 45.0
        Indicator59.Name = "Indicator17"
        Indicator59.ShadowOffset = 2
        Indicator60.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator60.Minimum = 47.5
        Indicator60.Name = "Indicator18"
        Indicator60.ShadowOffset = 2
        Indicator61.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator61.Minimum = 50.0
        Indicator61.Name = "Indicator19"
        Indicator61.ShadowOffset = 2
        Indicator62.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator62.Minimum = 52.5
        Indicator62.Name = "Indicator20"
        Indicator62.ShadowOffset = 2
        Indicator63.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator63.Minimum = 55.0
        Indicator63.Name = "Indicator21"
        Indicator63.ShadowOffset = 2
        Indicator64.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator64.Minimum = 57.5
        Indicator64.Name = "Indicator22"
        Indicator64.ShadowOffset = 2
        Indicator65.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator65.Minimum = 60.0
        Indicator65.Name = "Indicator23"
        Indicator65.ShadowOffset = 2
        Indicator66.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator66.Minimum = 62.5
        Indicator66.Name = "Indicator24"
        Indicator66.ShadowOffset = 2
        Indicator67.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator67.Minimum = 65.0
        Indicator67.Name = "Indicator25"
        Indicator67.ShadowOffset = 2
        Indicator68.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator68.Minimum = 67.5
        Indicator68.Name = "Indicator26"
        Indicator68.ShadowOffset = 2
        Indicator69.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator69.Minimum = 70.0
        Indicator69.Name = "Indicator27"
        Indicator69.ShadowOffset = 2
        Indicator70.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator70.Minimum = 72.5
        Indicator70.Name = "Indicator28"
        Indicator70.ShadowOffset = 2
        Indicator71.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator71.Minimum = 75.0
        Indicator71.Name = "Indicator29"
        Indicator71.ShadowOffset = 2
        Indicator72.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator72.Minimum = 77.5
        Indicator72.Name = "Indicator30"
        Indicator72.ShadowOffset = 2
        Indicator73.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator73.Minimum = 80.0
        Indicator73.Name = "Indicator31"
        Indicator73.ShadowOffset = 2
        Indicator74.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator74.Minimum = 82.5
        Indicator74.Name = "Indicator32"
        Indicator74.ShadowOffset = 2
        Indicator75.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator75.Minimum = 85.0
        Indicator75.Name = "Indicator33"
        Indicator75.ShadowOffset = 2
        Indicator76.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator76.Minimum = 87.5
        Indicator76.Name = "Indicator34"
        Indicator76.ShadowOffset = 2
        Indicator77.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator77.Minimum = 90.0
        Indicator77.Name = "Indicator35"
        Indicator77.ShadowOffset = 2
        Indicator78.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator78.Minimum = 92.5
        Indicator78.Name = "Indicator36"
        Indicator78.ShadowOffset = 2
        Indicator79.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator79.Minimum = 95.0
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
        StateGauge6.IndicatorSetMode = Steware.Wincontrol.Gauges.IndicatorSetMode.Collection
        StateGauge6.Location = New Steware.Wincontrol.Gauges.GaugeLocation(6, 2)
        StateGauge6.Name = "StateGauge0"
        StateGauge6.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.Vertical
        StateGauge6.Size = New Steware.Wincontrol.Gauges.GaugeSize(27.0!, 96.0!)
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
        Indicator83.Minimum = 5.0
        Indicator83.Name = "Indicator1"
        Indicator83.ShadowOffset = 2
        Indicator84.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator84.Minimum = 7.5
        Indicator84.Name = "Indicator2"
        Indicator84.ShadowOffset = 2
        Indicator85.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator85.Minimum = 10.0
        Indicator85.Name = "Indicator3"
        Indicator85.ShadowOffset = 2
        Indicator86.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator86.Minimum = 12.5
        Indicator86.Name = "Indicator4"
        Indicator86.ShadowOffset = 2
        Indicator87.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator87.Minimum = 15.0
        Indicator87.Name = "Indicator5"
        Indicator87.ShadowOffset = 2
        Indicator88.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator88.Minimum = 17.5
        Indicator88.Name = "Indicator6"
        Indicator88.ShadowOffset = 2
        Indicator89.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator89.Minimum = 20.0
        Indicator89.Name = "Indicator7"
        Indicator89.ShadowOffset = 2
        Indicator90.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator90.Minimum = 22.5
        Indicator90.Name = "Indicator8"
        Indicator90.ShadowOffset = 2
        Indicator91.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator91.Minimum = 25.0
        Indicator91.Name = "Indicator9"
        Indicator91.ShadowOffset = 2
        Indicator92.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator92.Minimum = 27.5
        Indicator92.Name = "Indicator10"
        Indicator92.ShadowOffset = 2
        Indicator93.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator93.Minimum = 30.0
        Indicator93.Name = "Indicator11"
        Indicator93.ShadowOffset = 2
        Indicator94.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator94.Minimum = 32.5
        Indicator94.Name = "Indicator12"
        Indicator94.ShadowOffset = 2
        Indicator95.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator95.Minimum = 35.0
        Indicator95.Name = "Indicator13"
        Indicator95.ShadowOffset = 2
        Indicator96.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator96.Minimum = 37.5
        Indicator96.Name = "Indicator14"
        Indicator96.ShadowOffset = 2
        Indicator97.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator97.Minimum = 40.0
        Indicator97.Name = "Indicator15"
        Indicator97.ShadowOffset = 2
        Indicator98.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator98.Minimum = 42.5
        Indicator98.Name = "Indicator16"
        Indicator98.ShadowOffset = 2
        Indicator99.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator99.Minimum = 45.0
        Indicator99.Name = "Indicator17"
        Indicator99.ShadowOffset = 2
        Indicator100.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator100.Minimum = 47.5
        Indicator100.Name = "Indicator18"
        Indicator100.ShadowOffset = 2
        Indicator101.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator101.Minimum = 50.0
        Indicator101.Name = "Indicator19"
        Indicator101.ShadowOffset = 2
        Indicator102.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator102.Minimum = 52.5
        Indicator102.Name = "Indicator20"
        Indicator102.ShadowOffset = 2
        Indicator103.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator103.Minimum = 55.0
        Indicator103.Name = "Indicator21"
        Indicator103.ShadowOffset = 2
        Indicator104.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator104.Minimum = 57.5
        Indicator104.Name = "Indicator22"
        Indicator104.ShadowOffset = 2
        Indicator105.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator105.Minimum = 60.0
        Indicator105.Name = "Indicator23"
        Indicator105.ShadowOffset = 2
        Indicator106.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator106.Minimum = 62.5
        Indicator106.Name = "Indicator24"
        Indicator106.ShadowOffset = 2
        Indicator107.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator107.Minimum = 65.0
        Indicator107.Name = "Indicator25"
        Indicator107.ShadowOffset = 2
        Indicator108.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator108.Minimum = 67.5
        Indicator108.Name = "Indicator26"
        Indicator108.ShadowOffset = 2
        Indicator109.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator109.Minimum = 70.0
        Indicator109.Name = "Indicator27"
        Indicator109.ShadowOffset = 2
        Indicator110.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator110.Minimum = 72.5
        Indicator110.Name = "Indicator28"
        Indicator110.ShadowOffset = 2
        Indicator111.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator111.Minimum = 75.0
        Indicator111.Name = "Indicator29"
        Indicator111.ShadowOffset = 2
        Indicator112.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator112.Minimum = 77.5
        Indicator112.Name = "Indicator30"
        Indicator112.ShadowOffset = 2
        Indicator113.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator113.Minimum = 80.0
        Indicator113.Name = "Indicator31"
        Indicator113.ShadowOffset = 2
        Indicator114.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator114.Minimum = 82.5
        Indicator114.Name = "Indicator32"
        Indicator114.ShadowOffset = 2
        Indicator115.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator115.Minimum = 85.0
        Indicator115.Name = "Indicator33"
        Indicator115.ShadowOffset = 2
        Indicator116.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator116.Minimum = 87.5
        Indicator116.Name = "Indicator34"
        Indicator116.ShadowOffset = 2
        Indicator117.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator117.Minimum = 90.0
        Indicator117.Name = "Indicator35"
        Indicator117.ShadowOffset = 2
        Indicator118.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator118.Minimum = 92.5
        Indicator118.Name = "Indicator36"
        Indicator118.ShadowOffset = 2
        Indicator119.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator119.Minimum = 95.0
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
        StateGauge7.IndicatorSetMode = Steware.Wincontrol.Gauges.IndicatorSetMode.Collection
        StateGauge7.Location = New Steware.Wincontrol.Gauges.GaugeLocation(67, 2)
        StateGauge7.Name = "StateGauge1"
        StateGauge7.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.Vertical
        StateGauge7.Size = New Steware.Wincontrol.Gauges.GaugeSize(27.0!, 96.0!)
        State3.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        State3.Name = "State"
        StateGauge7.States.Add(State3)
        StateGauge7.Value = 50
        Me.StateGauge1.StateGauges.Add(StateGauge5)
        Me.StateGauge1.StateGauges.Add(StateGauge6)
        Me.StateGauge1.StateGauges.Add(StateGauge7)
        Me.StateGauge1.TabIndex = 77
        '
        'StateGauge2
        '
        Me.StateGauge2.AutoRedraw = False
        '
        'StateGauge2.BackFrame
        '
        Me.StateGauge2.BackFrame.BackColor = System.Drawing.Color.Gray
        Me.StateGauge2.BackFrame.BackGradientEndColor = System.Drawing.Color.White
        Me.StateGauge2.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.VerticalCenter
        Me.StateGauge2.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Me.StateGauge2.BackFrame.BorderWidth = 0
        Me.StateGauge2.BackFrame.FrameInWidth = 1.0!
        Me.StateGauge2.BackFrame.FrameLight = System.Drawing.Color.White
        Me.StateGauge2.BackFrame.FrameOutWidth = 2.0!
        Me.StateGauge2.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.StateGauge2.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.Ellipse
        Me.StateGauge2.Location = New System.Drawing.Point(168, 30)
        Me.StateGauge2.Name = "StateGauge2"
        Me.StateGauge2.Size = New System.Drawing.Size(140, 338)
        '
        'StateGauge2.StateGauges
        '
        StateGauge8.BackColor = System.Drawing.Color.Transparent
        StateGauge8.IndicatorOffset = New System.Drawing.Point(0, 0)
        Indicator121.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator121.Name = "Indicator"
        Indicator121.ShadowOffset = 2
        Indicator122.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator122.Minimum = 2.5
        Indicator122.Name = "Indicator0"
        Indicator122.ShadowOffset = 2
        Indicator123.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator123.Minimum = 5.0
        Indicator123.Name = "Indicator1"
        Indicator123.ShadowOffset = 2
        Indicator124.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator124.Minimum = 7.5
        Indicator124.Name = "Indicator2"
        Indicator124.ShadowOffset = 2
        Indicator125.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator125.Minimum = 10.0
        Indicator125.Name = "Indicator3"
        Indicator125.ShadowOffset = 2
        Indicator126.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator126.Minimum = 12.5
        Indicator126.Name = "Indicator4"
        Indicator126.ShadowOffset = 2
        Indicator127.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator127.Minimum = 15.0
        Indicator127.Name = "Indicator5"
        Indicator127.ShadowOffset = 2
        Indicator128.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator128.Minimum = 17.5
        Indicator128.Name = "Indicator6"
        Indicator128.ShadowOffset = 2
        Indicator129.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator129.Minimum = 20.0
        Indicator129.Name = "Indicator7"
        Indicator129.ShadowOffset = 2
        Indicator130.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator130.Minimum = 22.5
        Indicator130.Name = "Indicator8"
        Indicator130.ShadowOffset = 2
        Indicator131.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator131.Minimum = 25.0
        Indicator131.Name = "Indicator9"
        Indicator131.ShadowOffset = 2
        Indicator132.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator132.Minimum = 27.5
        Indicator132.Name = "Indicator10"
        Indicator132.ShadowOffset = 2
        Indicator133.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator133.Minimum = 30.0
        Indicator133.Name = "Indicator11"
        Indicator133.ShadowOffset = 2
        Indicator134.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator134.Minimum = 32.5
        Indicator134.Name = "Indicator12"
        Indicator134.ShadowOffset = 2
        Indicator135.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator135.Minimum = 35.0
        Indicator135.Name = "Indicator13"
        Indicator135.ShadowOffset = 2
        Indicator136.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator136.Minimum = 37.5
        Indicator136.Name = "Indicator14"
        Indicator136.ShadowOffset = 2
        Indicator137.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator137.Minimum = 40.0
        Indicator137.Name = "Indicator15"
        Indicator137.ShadowOffset = 2
        Indicator138.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator138.Minimum = 42.5
        Indicator138.Name = "Indicator16"
        Indicator138.ShadowOffset = 2
        Indicator139.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator139.Minimum = 45.0
        Indicator139.Name = "Indicator17"
        Indicator139.ShadowOffset = 2
        Indicator140.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator140.Minimum = 47.5
        Indicator140.Name = "Indicator18"
        Indicator140.ShadowOffset = 2
        Indicator141.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator141.Minimum = 50.0
        Indicator141.Name = "Indicator19"
        Indicator141.ShadowOffset = 2
        Indicator142.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator142.Minimum = 52.5
        Indicator142.Name = "Indicator20"
        Indicator142.ShadowOffset = 2
        Indicator143.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator143.Minimum = 55.0
        Indicator143.Name = "Indicator21"
        Indicator143.ShadowOffset = 2
        Indicator144.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator144.Minimum = 57.5
        Indicator144.Name = "Indicator22"
        Indicator144.ShadowOffset = 2
        Indicator145.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator145.Minimum = 60.0
        Indicator145.Name = "Indicator23"
        Indicator145.ShadowOffset = 2
        Indicator146.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator146.Minimum = 62.5
        Indicator146.Name = "Indicator24"
        Indicator146.ShadowOffset = 2
        Indicator147.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator147.Minimum = 65.0
        Indicator147.Name = "Indicator25"
        Indicator147.ShadowOffset = 2
        Indicator148.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator148.Minimum = 67.5
        Indicator148.Name = "Indicator26"
        Indicator148.ShadowOffset = 2
        Indicator149.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator149.Minimum = 70.0
        Indicator149.Name = "Indicator27"
        Indicator149.ShadowOffset = 2
        Indicator150.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator150.Minimum = 72.5
        Indicator150.Name = "Indicator28"
        Indicator150.ShadowOffset = 2
        Indicator151.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator151.Minimum = 75.0
        Indicator151.Name = "Indicator29"
        Indicator151.ShadowOffset = 2
        Indicator152.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator152.Minimum = 77.5
        Indicator152.Name = "Indicator30"
        Indicator152.ShadowOffset = 2
        Indicator153.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator153.Minimum = 80.0
        Indicator153.Name = "Indicator31"
        Indicator153.ShadowOffset = 2
        Indicator154.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator154.Minimum = 82.5
        Indicator154.Name = "Indicator32"
        Indicator154.ShadowOffset = 2
        Indicator155.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator155.Minimum = 85.0
        Indicator155.Name = "Indicator33"
        Indicator155.ShadowOffset = 2
        Indicator156.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator156.Minimum = 87.5
        Indicator156.Name = "Indicator34"
        Indicator156.ShadowOffset = 2
        Indicator157.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator157.Minimum = 90.0
        Indicator157.Name = "Indicator35"
        Indicator157.ShadowOffset = 2
        Indicator158.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator158.Minimum = 92.5
        Indicator158.Name = "Indicator36"
        Indicator158.ShadowOffset = 2
        Indicator159.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator159.Minimum = 95.0
        Indicator159.Name = "Indicator37"
        Indicator159.ShadowOffset = 2
        Indicator160.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator160.Minimum = 97.5
        Indicator160.Name = "Indicator38"
        Indicator160.ShadowOffset = 2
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
        StateGauge8.Indicators.Add(Indicator135)
        StateGauge8.Indicators.Add(Indicator136)
        StateGauge8.Indicators.Add(Indicator137)
        StateGauge8.Indicators.Add(Indicator138)
        StateGauge8.Indicators.Add(Indicator139)
        StateGauge8.Indicators.Add(Indicator140)
        StateGauge8.Indicators.Add(Indicator141)
        StateGauge8.Indicators.Add(Indicator142)
        StateGauge8.Indicators.Add(Indicator143)
        StateGauge8.Indicators.Add(Indicator144)
        StateGauge8.Indicators.Add(Indicator145)
        StateGauge8.Indicators.Add(Indicator146)
        StateGauge8.Indicators.Add(Indicator147)
        StateGauge8.Indicators.Add(Indicator148)
        StateGauge8.Indicators.Add(Indicator149)
        StateGauge8.Indicators.Add(Indicator150)
        StateGauge8.Indicators.Add(Indicator151)
        StateGauge8.Indicators.Add(Indicator152)
        StateGauge8.Indicators.Add(Indicator153)
        StateGauge8.Indicators.Add(Indicator154)
        StateGauge8.Indicators.Add(Indicator155)
        StateGauge8.Indicators.Add(Indicator156)
        StateGauge8.Indicators.Add(Indicator157)
        StateGauge8.Indicators.Add(Indicator158)
        StateGauge8.Indicators.Add(Indicator159)
        StateGauge8.Indicators.Add(Indicator160)
        StateGauge8.IndicatorSetMode = Steware.Wincontrol.Gauges.IndicatorSetMode.Collection
        StateGauge8.Location = New Steware.Wincontrol.Gauges.GaugeLocation(36, 2)
        StateGauge8.Name = "StateGauge"
        StateGauge8.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.Vertical
        StateGauge8.Size = New Steware.Wincontrol.Gauges.GaugeSize(27.0!, 96.0!)
        State4.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        State4.Name = "State"
        StateGauge8.States.Add(State4)
        StateGauge8.Value = 20
        StateGauge9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        StateGauge9.IndicatorOffset = New System.Drawing.Point(0, 0)
        Indicator161.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator161.Name = "Indicator"
        Indicator161.ShadowOffset = 2
        Indicator162.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator162.Minimum = 2.5
        Indicator162.Name = "Indicator0"
        Indicator162.ShadowOffset = 2
        Indicator163.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator163.Minimum = 5.0
        Indicator163.Name = "Indicator1"
        Indicator163.ShadowOffset = 2
        Indicator164.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator164.Minimum = 7.5
        Indicator164.Name = "Indicator2"
        Indicator164.ShadowOffset = 2
        Indicator165.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator165.Minimum = 10.0
        Indicator165.Name = "Indicator3"
        Indicator165.ShadowOffset = 2
        Indicator166.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator166.Minimum = 12.5
        Indicator166.Name = "Indicator4"
        Indicator166.ShadowOffset = 2
        Indicator167.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator167.Minimum = 15.0
        Indicator167.Name = "Indicator5"
        Indicator167.ShadowOffset = 2
        Indicator168.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator168.Minimum = 17.5
        Indicator168.Name = "Indicator6"
        Indicator168.ShadowOffset = 2
        Indicator169.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator169.Minimum = 20.0
        Indicator169.Name = "Indicator7"
        Indicator169.ShadowOffset = 2
        Indicator170.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator170.Minimum = 22.5
        Indicator170.Name = "Indicator8"
        Indicator170.ShadowOffset = 2
        Indicator171.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator171.Minimum = 25.0
        Indicator171.Name = "Indicator9"
        Indicator171.ShadowOffset = 2
        Indicator172.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator172.Minimum = 27.5
        Indicator172.Name = "Indicator10"
        Indicator172.ShadowOffset = 2
        Indicator173.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator173.Minimum = 30.0
        Indicator173.Name = "Indicator11"
        Indicator173.ShadowOffset = 2
        Indicator174.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator174.Minimum = 32.5
        Indicator174.Name = "Indicator12"
        Indicator174.ShadowOffset = 2
        Indicator175.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator175.Minimum = 35.0
        Indicator175.Name = "Indicator13"
        Indicator175.ShadowOffset = 2
        Indicator176.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator176.Minimum = 37.5
        Indicator176.Name = "Indicator14"
        Indicator176.ShadowOffset = 2
        Indicator177.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator177.Minimum = 40.0
        Indicator177.Name = "Indicator15"
        Indicator177.ShadowOffset = 2
        Indicator178.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator178.Minimum = 42.5
        Indicator178.Name = "Indicator16"
        Indicator178.ShadowOffset = 2
        Indicator179.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator179.Minimum = 45.0
        Indicator179.Name = "Indicator17"
        Indicator179.ShadowOffset = 2
        Indicator180.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator180.Minimum = 47.5
        Indicator180.Name = "Indicator18"
        Indicator180.ShadowOffset = 2
        Indicator181.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator181.Minimum = 50.0
        Indicator181.Name = "Indicator19"
        Indicator181.ShadowOffset = 2
        Indicator182.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator182.Minimum = 52.5
        Indicator182.Name = "Indicator20"
        Indicator182.ShadowOffset = 2
        Indicator183.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator183.Minimum = 55.0
        Indicator183.Name = "Indicator21"
        Indicator183.ShadowOffset = 2
        Indicator184.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator184.Minimum = 57.5
        Indicator184.Name = "Indicator22"
        Indicator184.ShadowOffset = 2
        Indicator185.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator185.Minimum = 60.0
        Indicator185.Name = "Indicator23"
        Indicator185.ShadowOffset = 2
        Indicator186.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator186.Minimum = 62.5
        Indicator186.Name = "Indicator24"
        Indicator186.ShadowOffset = 2
        Indicator187.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator187.Minimum = 65.0
        Indicator187.Name = "Indicator25"
        Indicator187.ShadowOffset = 2
        Indicator188.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator188.Minimum = 67.5
        Indicator188.Name = "Indicator26"
        Indicator188.ShadowOffset = 2
        Indicator189.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator189.Minimum = 70.0
        Indicator189.Name = "Indicator27"
        Indicator189.ShadowOffset = 2
        Indicator190.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator190.Minimum = 72.5
        Indicator190.Name = "Indicator28"
        Indicator190.ShadowOffset = 2
        Indicator191.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator191.Minimum = 75.0
        Indicator191.Name = "Indicator29"
        Indicator191.ShadowOffset = 2
        Indicator192.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator192.Minimum = 77.5
        Indicator192.Name = "Indicator30"
        Indicator192.ShadowOffset = 2
        Indicator193.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator193.Minimum = 80.0
        Indicator193.Name = "Indicator31"
        Indicator193.ShadowOffset = 2
        Indicator194.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator194.Minimum = 82.5
        Indicator194.Name = "Indicator32"
        Indicator194.ShadowOffset = 2
        Indicator195.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator195.Minimum = 85.0
        Indicator195.Name = "Indicator33"
        Indicator195.ShadowOffset = 2
        Indicator196.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator196.Minimum = 87.5
        Indicator196.Name = "Indicator34"
        Indicator196.ShadowOffset = 2
        Indicator197.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator197.Minimum = 90.0
        Indicator197.Name = "Indicator35"
        Indicator197.ShadowOffset = 2
        Indicator198.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator198.Minimum = 92.5
        Indicator198.Name = "Indicator36"
        Indicator198.ShadowOffset = 2
        Indicator199.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator199.Minimum = 95.0
        Indicator199.Name = "Indicator37"
        Indicator199.ShadowOffset = 2
        Indicator200.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator200.Minimum = 97.5
        Indicator200.Name = "Indicator38"
        Indicator200.ShadowOffset = 2
        StateGauge9.Indicators.Add(Indicator161)
        StateGauge9.Indicators.Add(Indicator162)
        StateGauge9.Indicators.Add(Indicator163)
        StateGauge9.Indicators.Add(Indicator164)
        StateGauge9.Indicators.Add(Indicator165)
        StateGauge9.Indicators.Add(Indicator166)
        StateGauge9.Indicators.Add(Indicator167)
        StateGauge9.Indicators.Add(Indicator168)
        StateGauge9.Indicators.Add(Indicator169)
        StateGauge9.Indicators.Add(Indicator170)
        StateGauge9.Indicators.Add(Indicator171)
        StateGauge9.Indicators.Add(Indicator172)
        StateGauge9.Indicators.Add(Indicator173)
        StateGauge9.Indicators.Add(Indicator174)
        StateGauge9.Indicators.Add(Indicator175)
        StateGauge9.Indicators.Add(Indicator176)
        StateGauge9.Indicators.Add(Indicator177)
        StateGauge9.Indicators.Add(Indicator178)
        StateGauge9.Indicators.Add(Indicator179)
        StateGauge9.Indicators.Add(Indicator180)
        StateGauge9.Indicators.Add(Indicator181)
        StateGauge9.Indicators.Add(Indicator182)
        StateGauge9.Indicators.Add(Indicator183)
        StateGauge9.Indicators.Add(Indicator184)
        StateGauge9.Indicators.Add(Indicator185)
        StateGauge9.Indicators.Add(Indicator186)
        StateGauge9.Indicators.Add(Indicator187)
        StateGauge9.Indicators.Add(Indicator188)
        StateGauge9.Indicators.Add(Indicator189)
        StateGauge9.Indicators.Add(Indicator190)
        StateGauge9.Indicators.Add(Indicator191)
        StateGauge9.Indicators.Add(Indicator192)
        StateGauge9.Indicators.Add(Indicator193)
        StateGauge9.Indicators.Add(Indicator194)
        StateGauge9.Indicators.Add(Indicator195)
        StateGauge9.Indicators.Add(Indicator196)
        StateGauge9.Indicators.Add(Indicator197)
        StateGauge9.Indicators.Add(Indicator198)
        StateGauge9.Indicators.Add(Indicator199)
        StateGauge9.Indicators.Add(Indicator200)
        StateGauge9.IndicatorSetMode = Steware.Wincontrol.Gauges.IndicatorSetMode.Collection
        StateGauge9.Location = New Steware.Wincontrol.Gauges.GaugeLocation(6, 2)
        StateGauge9.Name = "StateGauge0"
        StateGauge9.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.Vertical
        StateGauge9.Size = New Steware.Wincontrol.Gauges.GaugeSize(27.0!, 96.0!)
        State5.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        State5.Name = "State"
        StateGauge9.States.Add(State5)
        StateGauge9.Value = 30
        StateGauge10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        StateGauge10.IndicatorOffset = New System.Drawing.Point(0, 0)
        Indicator201.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator201.Name = "Indicator"
        Indicator201.ShadowOffset = 2
        Indicator202.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator202.Minimum = 2.5
        Indicator202.Name = "Indicator0"
        Indicator202.ShadowOffset = 2
        Indicator203.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator203.Minimum = 5.0
        Indicator203.Name = "Indicator1"
        Indicator203.ShadowOffset = 2
        Indicator204.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator204.Minimum = 7.5
        Indicator204.Name = "Indicator2"
        Indicator204.ShadowOffset = 2
        Indicator205.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator205.Minimum = 10.0
        Indicator205.Name = "Indicator3"
        Indicator205.ShadowOffset = 2
        Indicator206.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator206.Minimum = 12.5
        Indicator206.Name = "Indicator4"
        Indicator206.ShadowOffset = 2
        Indicator207.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator207.Minimum = 15.0
        Indicator207.Name = "Indicator5"
        Indicator207.ShadowOffset = 2
        Indicator208.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator208.Minimum = 17.5
        Indicator208.Name = "Indicator6"
        Indicator208.ShadowOffset = 2
        Indicator209.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator209.Minimum = 20.0
        Indicator209.Name = "Indicator7"
        Indicator209.ShadowOffset = 2
        Indicator210.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator210.Minimum = 22.5
        Indicator210.Name = "Indicator8"
        Indicator210.ShadowOffset = 2
        Indicator211.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator211.Minimum = 25.0
        Indicator211.Name = "Indicator9"
        Indicator211.ShadowOffset = 2
        Indicator212.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator212.Minimum = 27.5
        Indicator212.Name = "Indicator10"
        Indicator212.ShadowOffset = 2
        Indicator213.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator213.Minimum = 30.0
        Indicator213.Name = "Indicator11"
        Indicator213.ShadowOffset = 2
        Indicator214.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator214.Minimum = 32.5
        Indicator214.Name = "Indicator12"
        Indicator214.ShadowOffset = 2
        Indicator215.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator215.Minimum = 35.0
        Indicator215.Name = "Indicator13"
        Indicator215.ShadowOffset = 2
        Indicator216.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator216.Minimum = 37.5
        Indicator216.Name = "Indicator14"
        Indicator216.ShadowOffset = 2
        Indicator217.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator217.Minimum = 40.0
        Indicator217.Name = "Indicator15"
        Indicator217.ShadowOffset = 2
        Indicator218.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator218.Minimum = 42.5
        Indicator218.Name = "Indicator16"
        Indicator218.ShadowOffset = 2
        Indicator219.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator219.Minimum = 45.0
        Indicator219.Name = "Indicator17"
        Indicator219.ShadowOffset = 2
        Indicator220.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator220.Minimum = 47.5
        Indicator220.Name = "Indicator18"
        Indicator220.ShadowOffset = 2
        Indicator221.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator221.Minimum = 50.0
        Indicator221.Name = "Indicator19"
        Indicator221.ShadowOffset = 2
        Indicator222.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator222.Minimum = 52.5
        Indicator222.Name = "Indicator20"
        Indicator222.ShadowOffset = 2
        Indicator223.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator223.Minimum = 55.0
        Indicator223.Name = "Indicator21"
        Indicator223.ShadowOffset = 2
        Indicator224.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator224.Minimum = 57.5
        Indicator224.Name = "Indicator22"
        Indicator224.ShadowOffset = 2
        Indicator225.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator225.Minimum = 60.0
        Indicator225.Name = "Indicator23"
        Indicator225.ShadowOffset = 2
        Indicator226.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator226.Minimum = 62.5
        Indicator226.Name = "Indicator24"
        Indicator226.ShadowOffset = 2
        Indicator227.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator227.Minimum = 65.0
        Indicator227.Name = "Indicator25"
        Indicator227.ShadowOffset = 2
        Indicator228.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator228.Minimum = 67.5
        Indicator228.Name = "Indicator26"
        Indicator228.ShadowOffset = 2
        Indicator229.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator229.Minimum = 70.0
        Indicator229.Name = "Indicator27"
        Indicator229.ShadowOffset = 2
        Indicator230.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator230.Minimum = 72.5
        Indicator230.Name = "Indicator28"
        Indicator230.ShadowOffset = 2
        Indicator231.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator231.Minimum = 75.0
        Indicator231.Name = "Indicator29"
        Indicator231.ShadowOffset = 2
        Indicator232.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator232.Minimum = 77.5
        Indicator232.Name = "Indicator30"
        Indicator232.ShadowOffset = 2
        Indicator233.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator233.Minimum = 80.0
        Indicator233.Name = "Indicator31"
        Indicator233.ShadowOffset = 2
        Indicator234.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator234.Minimum = 82.5
        Indicator234.Name = "Indicator32"
        Indicator234.ShadowOffset = 2
        Indicator235.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator235.Minimum = 85.0
        Indicator235.Name = "Indicator33"
        Indicator235.ShadowOffset = 2
        Indicator236.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator236.Minimum = 87.5
        Indicator236.Name = "Indicator34"
        Indicator236.ShadowOffset = 2
        Indicator237.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator237.Minimum = 90.0
        Indicator237.Name = "Indicator35"
        Indicator237.ShadowOffset = 2
        Indicator238.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator238.Minimum = 92.5
        Indicator238.Name = "Indicator36"
        Indicator238.ShadowOffset = 2
        Indicator239.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator239.Minimum = 95.0
        Indicator239.Name = "Indicator37"
        Indicator239.ShadowOffset = 2
        Indicator240.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator240.Minimum = 97.5
        Indicator240.Name = "Indicator38"
        Indicator240.ShadowOffset = 2
        StateGauge10.Indicators.Add(Indicator201)
        StateGauge10.Indicators.Add(Indicator202)
        StateGauge10.Indicators.Add(Indicator203)
        StateGauge10.Indicators.Add(Indicator204)
        StateGauge10.Indicators.Add(Indicator205)
        StateGauge10.Indicators.Add(Indicator206)
        StateGauge10.Indicators.Add(Indicator207)
        StateGauge10.Indicators.Add(Indicator208)
        StateGauge10.Indicators.Add(Indicator209)
        StateGauge10.Indicators.Add(Indicator210)
        StateGauge10.Indicators.Add(Indicator211)
        StateGauge10.Indicators.Add(Indicator212)
        StateGauge10.Indicators.Add(Indicator213)
        StateGauge10.Indicators.Add(Indicator214)
        StateGauge10.Indicators.Add(Indicator215)
        StateGauge10.Indicators.Add(Indicator216)
        StateGauge10.Indicators.Add(Indicator217)
        StateGauge10.Indicators.Add(Indicator218)
        StateGauge10.Indicators.Add(Indicator219)
        StateGauge10.Indicators.Add(Indicator220)
        StateGauge10.Indicators.Add(Indicator221)
        StateGauge10.Indicators.Add(Indicator222)
        StateGauge10.Indicators.Add(Indicator223)
        StateGauge10.Indicators.Add(Indicator224)
        StateGauge10.Indicators.Add(Indicator225)
        StateGauge10.Indicators.Add(Indicator226)
        StateGauge10.Indicators.Add(Indicator227)
        StateGauge10.Indicators.Add(Indicator228)
        StateGauge10.Indicators.Add(Indicator229)
        StateGauge10.Indicators.Add(Indicator230)
        StateGauge10.Indicators.Add(Indicator231)
        StateGauge10.Indicators.Add(Indicator232)
        StateGauge10.Indicators.Add(Indicator233)
        StateGauge10.Indicators.Add(Indicator234)
        StateGauge10.Indicators.Add(Indicator235)
        StateGauge10.Indicators.Add(Indicator236)
        StateGauge10.Indicators.Add(Indicator237)
        StateGauge10.Indicators.Add(Indicator238)
        StateGauge10.Indicators.Add(Indicator239)
        StateGauge10.Indicators.Add(Indicator240)
        StateGauge10.IndicatorSetMode = Steware.Wincontrol.Gauges.IndicatorSetMode.Collection
        StateGauge10.Location = New Steware.Wincontrol.Gauges.GaugeLocation(67, 2)
        StateGauge10.Name = "StateGauge1"
        StateGauge10.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.Vertical
        StateGauge10.Size = New Steware.Wincontrol.Gauges.GaugeSize(27.0!, 96.0!)
        State6.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        State6.Name = "State"
        StateGauge10.States.Add(State6)
        StateGauge10.Value = 50
        Me.StateGauge2.StateGauges.Add(StateGauge8)
        Me.StateGauge2.StateGauges.Add(StateGauge9)
        Me.StateGauge2.StateGauges.Add(StateGauge10)
        Me.StateGauge2.TabIndex = 78
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(143, Byte), Integer))
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(407, 356)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(218, 22)
        Me.Label34.TabIndex = 83
        Me.Label34.Text = "Non-Linear indicators"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.StateGauge3)
        Me.GroupBox4.Controls.Add(Me.cobStateGauge1)
        Me.GroupBox4.Controls.Add(Me.Label35)
        Me.GroupBox4.Location = New System.Drawing.Point(367, 69)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(305, 179)
        Me.GroupBox4.TabIndex = 84
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Single Indicator:"
        '
        'StateGauge3
        '
        Me.StateGauge3.AutoRedraw = False
        '
        'StateGauge3.BackFrame
        '
        Me.StateGauge3.BackFrame.BackColor = System.Drawing.Color.Gray
        Me.StateGauge3.BackFrame.BackGradientEndColor = System.Drawing.Color.White
        Me.StateGauge3.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.VerticalCenter
        Me.StateGauge3.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Me.StateGauge3.BackFrame.BorderWidth = 0
        Me.StateGauge3.BackFrame.FrameInWidth = 1.0!
        Me.StateGauge3.BackFrame.FrameLight = System.Drawing.Color.White
        Me.StateGauge3.BackFrame.FrameOutWidth = 2.0!
        Me.StateGauge3.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.StateGauge3.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.Ellipse
        Me.StateGauge3.Location = New System.Drawing.Point(14, 29)
        Me.StateGauge3.Name = "StateGauge3"
        Me.StateGauge3.Size = New System.Drawing.Size(278, 108)
        '
        'StateGauge3.StateGauges
        '
        StateGauge11.BackColor = System.Drawing.Color.Transparent
        StateGauge11.Cursor = System.Windows.Forms.Cursors.Hand
        StateGauge11.IndicatorOffset = New System.Drawing.Point(0, 0)
        Indicator241.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Indicator241.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator241.GradientEndColor = System.Drawing.Color.YellowGreen
        Indicator241.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.HorizontalCenter
        Indicator241.Name = "Indicator"
        Indicator241.ShadowOffset = 2
        Indicator241.Style = Steware.Wincontrol.Gauges.IndicatorStyle.Ellipse
        StateGauge11.Indicators.Add(Indicator241)
        StateGauge11.IndicatorSetMode = Steware.Wincontrol.Gauges.IndicatorSetMode.Collection
        StateGauge11.Location = New Steware.Wincontrol.Gauges.GaugeLocation(36, 5)
        StateGauge11.Name = "StateGauge"
        StateGauge11.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.Vertical
        StateGauge11.Size = New Steware.Wincontrol.Gauges.GaugeSize(27.0!, 90.0!)
        State7.Color = System.Drawing.Color.Green
        State7.GradientEndColor = System.Drawing.Color.White
        State7.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.HorizontalCenter
        State7.Name = "State"
        StateGauge11.States.Add(State7)
        StateGauge12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        StateGauge12.Cursor = System.Windows.Forms.Cursors.Hand
        StateGauge12.IndicatorOffset = New System.Drawing.Point(0, 0)
        Indicator242.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Indicator242.Color = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator242.GradientEndColor = System.Drawing.Color.Red
        Indicator242.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.HorizontalCenter
        Indicator242.Name = "Indicator"
        Indicator242.ShadowOffset = 2
        Indicator242.Style = Steware.Wincontrol.Gauges.IndicatorStyle.Ellipse
        StateGauge12.Indicators.Add(Indicator242)
        StateGauge12.IndicatorSetMode = Steware.Wincontrol.Gauges.IndicatorSetMode.Collection
        StateGauge12.Location = New Steware.Wincontrol.Gauges.GaugeLocation(6, 5)
        StateGauge12.Name = "StateGauge0"
        StateGauge12.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.Vertical
        StateGauge12.Size = New Steware.Wincontrol.Gauges.GaugeSize(27.0!, 90.0!)
        State8.GradientEndColor = System.Drawing.Color.White
        State8.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.HorizontalCenter
        State8.Name = "State"
        StateGauge12.States.Add(State8)
        StateGauge13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        StateGauge13.Cursor = System.Windows.Forms.Cursors.Hand
        StateGauge13.IndicatorOffset = New System.Drawing.Point(0, 0)
        Indicator243.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Indicator243.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(50, Byte), Integer))
        Indicator243.GradientEndColor = System.Drawing.Color.Blue
        Indicator243.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.HorizontalCenter
        Indicator243.Name = "Indicator"
        Indicator243.ShadowOffset = 2
        Indicator243.Style = Steware.Wincontrol.Gauges.IndicatorStyle.Ellipse
        StateGauge13.Indicators.Add(Indicator243)
        StateGauge13.IndicatorSetMode = Steware.Wincontrol.Gauges.IndicatorSetMode.Collection
        StateGauge13.Location = New Steware.Wincontrol.Gauges.GaugeLocation(67, 5)
        StateGauge13.Name = "StateGauge1"
        StateGauge13.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.Vertical
        StateGauge13.Size = New Steware.Wincontrol.Gauges.GaugeSize(27.0!, 90.0!)
        State9.Color = System.Drawing.Color.Blue
        State9.GradientEndColor = System.Drawing.Color.White
        State9.GradientStyle = Steware.Wincontrol.Gauges.GradientStyle.HorizontalCenter
        State9.Name = "State"
        StateGauge13.States.Add(State9)
        Me.StateGauge3.StateGauges.Add(StateGauge11)
        Me.StateGauge3.StateGauges.Add(StateGauge12)
        Me.StateGauge3.StateGauges.Add(StateGauge13)
        Me.StateGauge3.TabIndex = 82
        '
        'cobStateGauge1
        '
        Me.cobStateGauge1.Items.AddRange(New Object() {"0-Rectangle", "1-Ellipse", "2-RoundRect"})
        Me.cobStateGauge1.Location = New System.Drawing.Point(99, 142)
        Me.cobStateGauge1.Name = "cobStateGauge1"
        Me.cobStateGauge1.Size = New System.Drawing.Size(112, 21)
        Me.cobStateGauge1.TabIndex = 81
        Me.cobStateGauge1.Text = "1-Ellipse"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(13, 146)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(86, 20)
        Me.Label35.TabIndex = 80
        Me.Label35.Text = "Indicator Style:"
        '
        'StateGauge4
        '
        Me.StateGauge4.AutoRedraw = False
        '
        'StateGauge4.BackFrame
        '
        Me.StateGauge4.BackFrame.BackColor = System.Drawing.Color.Gray
        Me.StateGauge4.BackFrame.BackGradientEndColor = System.Drawing.Color.White
        Me.StateGauge4.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.VerticalCenter
        Me.StateGauge4.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Raised
        Me.StateGauge4.BackFrame.BorderWidth = 0
        Me.StateGauge4.BackFrame.FrameInWidth = 1.0!
        Me.StateGauge4.BackFrame.FrameLight = System.Drawing.Color.White
        Me.StateGauge4.BackFrame.FrameOutWidth = 2.0!
        Me.StateGauge4.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.StateGauge4.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.Ellipse
        Me.StateGauge4.BackFrame.Style = Steware.Wincontrol.Gauges.BackFrameStyle.[Default]
        Me.StateGauge4.Location = New System.Drawing.Point(280, 335)
        Me.StateGauge4.Name = "StateGauge4"
        Me.StateGauge4.Size = New System.Drawing.Size(444, 268)
        '
        'StateGauge4.StateGauges
        '
        StateGauge14.Alignment = Steware.Wincontrol.Gauges.AlignmentStyle.Far
        StateGauge14.BackColor = System.Drawing.Color.Transparent
        StateGauge14.IndicatorOffset = New System.Drawing.Point(0, 0)
        Indicator244.BorderWidth = 0
        Indicator244.Color = System.Drawing.Color.DarkGreen
        Indicator244.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Indicator244.Length = 10.0!
        Indicator244.Minimum = 9.0
        Indicator244.Name = "Indicator"
        Indicator244.ShadowOffset = 2
        Indicator245.BorderWidth = 0
        Indicator245.Color = System.Drawing.Color.DarkGreen
        Indicator245.Length = 11.0!
        Indicator245.Minimum = 10.0
        Indicator245.Name = "Indicator0"
        Indicator245.ShadowOffset = 2
        Indicator246.BorderWidth = 0
        Indicator246.Color = System.Drawing.Color.DarkGreen
        Indicator246.Length = 13.0!
        Indicator246.Minimum = 11.0
        Indicator246.Name = "Indicator1"
        Indicator246.ShadowOffset = 2
        Indicator247.BorderWidth = 0
        Indicator247.Color = System.Drawing.Color.DarkGreen
        Indicator247.Length = 16.0!
        Indicator247.Minimum = 13.0
        Indicator247.Name = "Indicator2"
        Indicator247.ShadowOffset = 2
        Indicator248.BorderWidth = 0
        Indicator248.Color = System.Drawing.Color.DarkGreen
        Indicator248.Length = 20.0!
        Indicator248.Minimum = 16.0
        Indicator248.Name = "Indicator3"
        Indicator248.ShadowOffset = 2
        Indicator249.BorderWidth = 0
        Indicator249.Color = System.Drawing.Color.DarkGreen
        Indicator249.Length = 25.0!
        Indicator249.Minimum = 20.0
        Indicator249.Name = "Indicator4"
        Indicator249.ShadowOffset = 2
        Indicator250.BorderWidth = 0
        Indicator250.Color = System.Drawing.Color.DarkGreen
        Indicator250.Length = 31.0!
        Indicator250.Minimum = 25.0
        Indicator250.Name = "Indicator5"
        Indicator250.ShadowOffset = 2
        Indicator251.BorderWidth = 0
        Indicator251.Color = System.Drawing.Color.DarkGreen
        Indicator251.Length = 38.0!
        Indicator251.Minimum = 31.0
        Indicator251.Name = "Indicator6"
        Indicator251.ShadowOffset = 2
        Indicator252.BorderWidth = 0
        Indicator252.Color = System.Drawing.Color.DarkGreen
        Indicator252.Length = 46.0!
        Indicator252.Minimum = 38.0
        Indicator252.Name = "Indicator7"
        Indicator252.ShadowOffset = 2
        Indicator253.BorderWidth = 0
        Indicator253.Color = System.Drawing.Color.DarkGreen
        Indicator253.Length = 55.0!
        Indicator253.Minimum = 46.0
        Indicator253.Name = "Indicator8"
        Indicator253.ShadowOffset = 2
        Indicator254.BorderWidth = 0
        Indicator254.Color = System.Drawing.Color.DarkGreen
        Indicator254.Length = 65.0!
        Indicator254.Minimum = 55.0
        Indicator254.Name = "Indicator9"
        Indicator254.ShadowOffset = 2
        Indicator255.BorderWidth = 0
        Indicator255.Color = System.Drawing.Color.DarkGreen
        Indicator255.Length = 76.0!
        Indicator255.Minimum = 65.0
        Indicator255.Name = "Indicator10"
        Indicator255.ShadowOffset = 2
        Indicator256.BorderWidth = 0
        Indicator256.Color = System.Drawing.Color.DarkGreen
        Indicator256.Length = 88.0!
        Indicator256.Minimum = 76.0
        Indicator256.Name = "Indicator11"
        Indicator256.ShadowOffset = 2
        Indicator257.BorderWidth = 0
        Indicator257.Color = System.Drawing.Color.DarkGreen
        Indicator257.Minimum = 88.0
        Indicator257.Name = "Indicator13"
        Indicator257.ShadowOffset = 2
        StateGauge14.Indicators.Add(Indicator244)
        StateGauge14.Indicators.Add(Indicator245)
        StateGauge14.Indicators.Add(Indicator246)
        StateGauge14.Indicators.Add(Indicator247)
        StateGauge14.Indicators.Add(Indicator248)
        StateGauge14.Indicators.Add(Indicator249)
        StateGauge14.Indicators.Add(Indicator250)
        StateGauge14.Indicators.Add(Indicator251)
        StateGauge14.Indicators.Add(Indicator252)
        StateGauge14.Indicators.Add(Indicator253)
        StateGauge14.Indicators.Add(Indicator254)
        StateGauge14.Indicators.Add(Indicator255)
        StateGauge14.Indicators.Add(Indicator256)
        StateGauge14.Indicators.Add(Indicator257)
        StateGauge14.IndicatorSetMode = Steware.Wincontrol.Gauges.IndicatorSetMode.Collection
        StateGauge14.Location = New Steware.Wincontrol.Gauges.GaugeLocation(4, 8)
        StateGauge14.Name = "StateGauge"
        StateGauge14.Size = New Steware.Wincontrol.Gauges.GaugeSize(92.0!, 86.0!)
        State10.Color = System.Drawing.Color.Lime
        State10.Name = "State"
        StateGauge14.States.Add(State10)
        StateGauge14.Value = 50
        Me.StateGauge4.StateGauges.Add(StateGauge14)
        Me.StateGauge4.TabIndex = 82
        '
        'timStaGauge1
        '
        Me.timStaGauge1.Enabled = True
        Me.timStaGauge1.Interval = 200
        '
        'timStaGauge2
        '
        Me.timStaGauge2.Enabled = True
        Me.timStaGauge2.Interval = 500
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(18, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(725, 34)
        Me.Label2.TabIndex = 89
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'ctrStateGauge
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.StateGauge4)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Name = "ctrStateGauge"
        Me.Size = New System.Drawing.Size(750, 614)
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.StateGauge1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateGauge2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.StateGauge3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateGauge4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents StateGauge1 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents StateGauge2 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents StateGauge3 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents cobStateGauge1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents StateGauge4 As Steware.Wincontrol.Gauges.Gauge
    Friend WithEvents timStaGauge1 As System.Windows.Forms.Timer
    Friend WithEvents timStaGauge2 As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
