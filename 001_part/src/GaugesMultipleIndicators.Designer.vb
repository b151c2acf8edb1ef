#Region " Windows Form Designer generated code "
Partial Public Class Gauges
    Inherits Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Dim StateGauge11 As New Steware.Wincontrol.Gauges.StateGauge
        Dim Indicator176 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator177 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator178 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator180 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator181 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator182 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator183 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator184 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator185 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator186 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator187 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator188 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator189 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator190 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator192 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator193 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator194 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator195 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator196 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator197 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator198 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator199 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator200 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator201 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator202 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator204 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator205 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator206 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator207 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator208 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator209 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator210 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator211 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator212 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator213 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator214 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator215 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator216 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator217 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator218 As New Steware.Wincontrol.Gauges.Indicator
        Dim State31 As New Steware.Wincontrol.Gauges.State
        Dim StateGauge12 As New Steware.Wincontrol.Gauges.StateGauge
        Dim Indicator219 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator220 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator221 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator222 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator223 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator224 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator225 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator226 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator227 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator228 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator229 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator230 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator231 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator232 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator233 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator234 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator235 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator236 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator237 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator238 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator239 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator240 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator241 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator242 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator243 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator244 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator245 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator246 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator247 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator248 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator249 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator250 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator251 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator252 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator253 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator254 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator255 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator256 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator257 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator258 As New Steware.Wincontrol.Gauges.Indicator
        Dim State32 As New Steware.Wincontrol.Gauges.State
        Dim StateGauge13 As New Steware.Wincontrol.Gauges.StateGauge
        Dim Indicator259 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator260 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator261 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator262 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator263 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator264 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator265 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator266 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator267 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator268 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator269 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator270 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator271 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator272 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator273 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator274 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator275 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator276 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator277 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator278 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator279 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator280 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator281 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator282 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator283 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator284 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator285 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator286 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator287 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator288 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator289 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator290 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator291 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator292 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator293 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator294 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator295 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator296 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator297 As New Steware.Wincontrol.Gauges.Indicator
        Dim Indicator298 As New Steware.Wincontrol.Gauges.Indicator
        Dim State33 As New Steware.Wincontrol.Gauges.State
        StateGauge11.BackColor = System.Drawing.Color.Transparent

        StateGauge11.IndicatorOffset = New System.Drawing.Point(0, 0)
        Indicator176.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator176.Name = "Indicator"
        Indicator176.ShadowOffset = 2
        Indicator177.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator177.Minimum = 2.5!
        Indicator177.Name = "Indicator0"
        Indicator177.ShadowOffset = 2
        Indicator178.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator178.Minimum = 5.0!
        Indicator178.Name = "Indicator1"
        Indicator178.ShadowOffset = 2
        Indicator180.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator180.Minimum = 7.5!
        Indicator180.Name = "Indicator2"
        Indicator180.ShadowOffset = 2
        Indicator181.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator181.Minimum = 10.0!
        Indicator181.Name = "Indicator3"
        Indicator181.ShadowOffset = 2
        Indicator182.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator182.Minimum = 12.5!
        Indicator182.Name = "Indicator4"
        Indicator182.ShadowOffset = 2
        Indicator183.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator183.Minimum = 15.0!
        Indicator183.Name = "Indicator5"
        Indicator183.ShadowOffset = 2
        Indicator184.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator184.Minimum = 17.5!
        Indicator184.Name = "Indicator6"
        Indicator184.ShadowOffset = 2
        Indicator185.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator185.Minimum = 20.0!
        Indicator185.Name = "Indicator7"
        Indicator185.ShadowOffset = 2
        Indicator186.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator186.Minimum = 22.5!
        Indicator186.Name = "Indicator8"
        Indicator186.ShadowOffset = 2
        Indicator187.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator187.Minimum = 25.0!
        Indicator187.Name = "Indicator9"
        Indicator187.ShadowOffset = 2
        Indicator188.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator188.Minimum = 27.5!
        Indicator188.Name = "Indicator10"
        Indicator188.ShadowOffset = 2
        Indicator189.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator189.Minimum = 30.0!
        Indicator189.Name = "Indicator11"
        Indicator189.ShadowOffset = 2
        Indicator190.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator190.Minimum = 32.5!
        Indicator190.Name = "Indicator12"
        Indicator190.ShadowOffset = 2
        Indicator192.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator192.Minimum = 35.0!
        Indicator192.Name = "Indicator13"
        Indicator192.ShadowOffset = 2
        Indicator193.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator193.Minimum = 37.5!
        Indicator193.Name = "Indicator14"
        Indicator193.ShadowOffset = 2
        Indicator194.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator194.Minimum = 40.0!
        Indicator194.Name = "Indicator15"
        Indicator194.ShadowOffset = 2
        Indicator195.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator195.Minimum = 42.5!
        Indicator195.Name = "Indicator16"
        Indicator195.ShadowOffset = 2
        Indicator196.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator196.Minimum = 45.0!
        Indicator196.Name = "Indicator17"
        Indicator196.ShadowOffset = 2
        Indicator197.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator197.Minimum = 47.5!
        Indicator197.Name = "Indicator18"
        Indicator197.ShadowOffset = 2
        Indicator198.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator198.Minimum = 50.0!
        Indicator198.Name = "Indicator19"
        Indicator198.ShadowOffset = 2
        Indicator199.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator199.Minimum = 52.5!
        Indicator199.Name = "Indicator20"
        Indicator199.ShadowOffset = 2
        Indicator200.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator200.Minimum = 55.0!
        Indicator200.Name = "Indicator21"
        Indicator200.ShadowOffset = 2
        Indicator201.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator201.Minimum = 57.5!
        Indicator201.Name = "Indicator22"
        Indicator201.ShadowOffset = 2
        Indicator202.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator202.Minimum = 60.0!
        Indicator202.Name = "Indicator23"
        Indicator202.ShadowOffset = 2
        Indicator204.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator204.Minimum = 62.5!
        Indicator204.Name = "Indicator24"
        Indicator204.ShadowOffset = 2
        Indicator205.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator205.Minimum = 65.0!
        Indicator205.Name = "Indicator25"
        Indicator205.ShadowOffset = 2
        Indicator206.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator206.Minimum = 67.5!
        Indicator206.Name = "Indicator26"
        Indicator206.ShadowOffset = 2
        Indicator207.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator207.Minimum = 70.0!
        Indicator207.Name = "Indicator27"
        Indicator207.ShadowOffset = 2
        Indicator208.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator208.Minimum = 72.5!
        Indicator208.Name = "Indicator28"
        Indicator208.ShadowOffset = 2
        Indicator209.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator209.Minimum = 75.0!
        Indicator209.Name = "Indicator29"
        Indicator209.ShadowOffset = 2
        Indicator210.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator210.Minimum = 77.5!
        Indicator210.Name = "Indicator30"
        Indicator210.ShadowOffset = 2
        Indicator211.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator211.Minimum = 80.0!
        Indicator211.Name = "Indicator31"
        Indicator211.ShadowOffset = 2
        Indicator212.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator212.Minimum = 82.5!
        Indicator212.Name = "Indicator32"
        Indicator212.ShadowOffset = 2
        Indicator213.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator213.Minimum = 85.0!
        Indicator213.Name = "Indicator33"
        Indicator213.ShadowOffset = 2
        Indicator214.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator214.Minimum = 87.5!
        Indicator214.Name = "Indicator34"
        Indicator214.ShadowOffset = 2
        Indicator215.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator215.Minimum = 90.0!
        Indicator215.Name = "Indicator35"
        Indicator215.ShadowOffset = 2
        Indicator216.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator216.Minimum = 92.5!
        Indicator216.Name = "Indicator36"
        Indicator216.ShadowOffset = 2
        Indicator217.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator217.Minimum = 95.0!
        Indicator217.Name = "Indicator37"
        Indicator217.ShadowOffset = 2
        Indicator218.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator218.Minimum = 97.5!
        Indicator218.Name = "Indicator38"
        Indicator218.ShadowOffset = 2
        StateGauge11.Indicators.Add(Indicator176)
        StateGauge11.Indicators.Add(Indicator177)
        StateGauge11.Indicators.Add(Indicator178)
        StateGauge11.Indicators.Add(Indicator180)
        StateGauge11.Indicators.Add(Indicator181)
        StateGauge11.Indicators.Add(Indicator182)
        StateGauge11.Indicators.Add(Indicator183)
        StateGauge11.Indicators.Add(Indicator184)
        StateGauge11.Indicators.Add(Indicator185)
        StateGauge11.Indicators.Add(Indicator186)
        StateGauge11.Indicators.Add(Indicator187)
        StateGauge11.Indicators.Add(Indicator188)
        StateGauge11.Indicators.Add(Indicator189)
        StateGauge11.Indicators.Add(Indicator190)
        StateGauge11.Indicators.Add(Indicator192)
        StateGauge11.Indicators.Add(Indicator193)
        StateGauge11.Indicators.Add(Indicator194)
        StateGauge11.Indicators.Add(Indicator195)
        StateGauge11.Indicators.Add(Indicator196)
        StateGauge11.Indicators.Add(Indicator197)
        StateGauge11.Indicators.Add(Indicator198)
        StateGauge11.Indicators.Add(Indicator199)
        StateGauge11.Indicators.Add(Indicator200)
        StateGauge11.Indicators.Add(Indicator201)
        StateGauge11.Indicators.Add(Indicator202)
        StateGauge11.Indicators.Add(Indicator204)
        StateGauge11.Indicators.Add(Indicator205)
        StateGauge11.Indicators.Add(Indicator206)
        StateGauge11.Indicators.Add(Indicator207)
        StateGauge11.Indicators.Add(Indicator208)
        StateGauge11.Indicators.Add(Indicator209)
        StateGauge11.Indicators.Add(Indicator210)
        StateGauge11.Indicators.Add(Indicator211)
        StateGauge11.Indicators.Add(Indicator212)
        StateGauge11.Indicators.Add(Indicator213)
        StateGauge11.Indicators.Add(Indicator214)
        StateGauge11.Indicators.Add(Indicator215)
        StateGauge11.Indicators.Add(Indicator216)
        StateGauge11.Indicators.Add(Indicator217)
        StateGauge11.Indicators.Add(Indicator218)
        StateGauge11.IndicatorSetMode = Steware.Wincontrol.Gauges.IndicatorSetMode.Group
        StateGauge11.Location = New Steware.Wincontrol.Gauges.GaugeLocation(36.0!, 2.0!)
        StateGauge11.Name = "StateGauge"
        StateGauge11.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.North
        StateGauge11.Size = New Steware.Wincontrol.Gauges.GaugeSize(27.0!, 96.0!)
        State31.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        State31.Name = "State"
        StateGauge11.States.Add(State31)
        StateGauge11.Value = 20.0!
        StateGauge12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))

        StateGauge12.IndicatorOffset = New System.Drawing.Point(0, 0)
        Indicator219.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator219.Name = "Indicator"
        Indicator219.ShadowOffset = 2
        Indicator220.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator220.Minimum = 2.5!
        Indicator220.Name = "Indicator0"
        Indicator220.ShadowOffset = 2
        Indicator221.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator221.Minimum = 5.0!
        Indicator221.Name = "Indicator1"
        Indicator221.ShadowOffset = 2
        Indicator222.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator222.Minimum = 7.5!
        Indicator222.Name = "Indicator2"
        Indicator222.ShadowOffset = 2
        Indicator223.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator223.Minimum = 10.0!
        Indicator223.Name = "Indicator3"
        Indicator223.ShadowOffset = 2
        Indicator224.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator224.Minimum = 12.5!
        Indicator224.Name = "Indicator4"
        Indicator224.ShadowOffset = 2
        Indicator225.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator225.Minimum = 15.0!
        Indicator225.Name = "Indicator5"
        Indicator225.ShadowOffset = 2
        Indicator226.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator226.Minimum = 17.5!
        Indicator226.Name = "Indicator6"
        Indicator226.ShadowOffset = 2
        Indicator227.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator227.Minimum = 20.0!
        Indicator227.Name = "Indicator7"
        Indicator227.ShadowOffset = 2
        Indicator228.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator228.Minimum = 22.5!
        Indicator228.Name = "Indicator8"
        Indicator228.ShadowOffset = 2
        Indicator229.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator229.Minimum = 25.0!
        Indicator229.Name = "Indicator9"
        Indicator229.ShadowOffset = 2
        Indicator230.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator230.Minimum = 27.5!
        Indicator230.Name = "Indicator10"
        Indicator230.ShadowOffset = 2
        Indicator231.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator231.Minimum = 30.0!
        Indicator231.Name = "Indicator11"
        Indicator231.ShadowOffset = 2
        Indicator232.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator232.Minimum = 32.5!
        Indicator232.Name = "Indicator12"
        Indicator232.ShadowOffset = 2
        Indicator233.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator233.Minimum = 35.0!
        Indicator233.Name = "Indicator13"
        Indicator233.ShadowOffset = 2
        Indicator234.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator234.Minimum = 37.5!
        Indicator234.Name = "Indicator14"
        Indicator234.ShadowOffset = 2
        Indicator235.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator235.Minimum = 40.0!
        Indicator235.Name = "Indicator15"
        Indicator235.ShadowOffset = 2
        Indicator236.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator236.Minimum = 42.5!
        Indicator236.Name = "Indicator16"
        Indicator236.ShadowOffset = 2
        Indicator237.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator237.Minimum = 45.0!
        Indicator237.Name = "Indicator17"
        Indicator237.ShadowOffset = 2
        Indicator238.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator238.Minimum = 47.5!
        Indicator238.Name = "Indicator18"
        Indicator238.ShadowOffset = 2
        Indicator239.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator239.Minimum = 50.0!
        Indicator239.Name = "Indicator19"
        Indicator239.ShadowOffset = 2
        Indicator240.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator240.Minimum = 52.5!
        Indicator240.Name = "Indicator20"
        Indicator240.ShadowOffset = 2
        Indicator241.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator241.Minimum = 55.0!
        Indicator241.Name = "Indicator21"
        Indicator241.ShadowOffset = 2
        Indicator242.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator242.Minimum = 57.5!
        Indicator242.Name = "Indicator22"
        Indicator242.ShadowOffset = 2
        Indicator243.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator243.Minimum = 60.0!
        Indicator243.Name = "Indicator23"
        Indicator243.ShadowOffset = 2
        Indicator244.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator244.Minimum = 62.5!
        Indicator244.Name = "Indicator24"
        Indicator244.ShadowOffset = 2
        Indicator245.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator245.Minimum = 65.0!
        Indicator245.Name = "Indicator25"
        Indicator245.ShadowOffset = 2
        Indicator246.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator246.Minimum = 67.5!
        Indicator246.Name = "Indicator26"
        Indicator246.ShadowOffset = 2
        Indicator247.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator247.Minimum = 70.0!
        Indicator247.Name = "Indicator27"
        Indicator247.ShadowOffset = 2
        Indicator248.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator248.Minimum = 72.5!
        Indicator248.Name = "Indicator28"
        Indicator248.ShadowOffset = 2
        Indicator249.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator249.Minimum = 75.0!
        Indicator249.Name = "Indicator29"
        Indicator249.ShadowOffset = 2
        Indicator250.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator250.Minimum = 77.5!
        Indicator250.Name = "Indicator30"
        Indicator250.ShadowOffset = 2
        Indicator251.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator251.Minimum = 80.0!
        Indicator251.Name = "Indicator31"
        Indicator251.ShadowOffset = 2
        Indicator252.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator252.Minimum = 82.5!
        Indicator252.Name = "Indicator32"
        Indicator252.ShadowOffset = 2
        Indicator253.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator253.Minimum = 85.0!
        Indicator253.Name = "Indicator33"
        Indicator253.ShadowOffset = 2
        Indicator254.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator254.Minimum = 87.5!
        Indicator254.Name = "Indicator34"
        Indicator254.ShadowOffset = 2
        Indicator255.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator255.Minimum = 90.0!
        Indicator255.Name = "Indicator35"
        Indicator255.ShadowOffset = 2
        Indicator256.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator256.Minimum = 92.5!
        Indicator256.Name = "Indicator36"
        Indicator256.ShadowOffset = 2
        Indicator257.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator257.Minimum = 95.0!
        Indicator257.Name = "Indicator37"
        Indicator257.ShadowOffset = 2
        Indicator258.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Indicator258.Minimum = 97.5!
        Indicator258.Name = "Indicator38"
        Indicator258.ShadowOffset = 2
        StateGauge12.Indicators.Add(Indicator219)
        StateGauge12.Indicators.Add(Indicator220)
        StateGauge12.Indicators.Add(Indicator221)
        StateGauge12.Indicators.Add(Indicator222)
        StateGauge12.Indicators.Add(Indicator223)
        StateGauge12.Indicators.Add(Indicator224)
        StateGauge12.Indicators.Add(Indicator225)
        StateGauge12.Indicators.Add(Indicator226)
        StateGauge12.Indicators.Add(Indicator227)
        StateGauge12.Indicators.Add(Indicator228)
        StateGauge12.Indicators.Add(Indicator229)
        StateGauge12.Indicators.Add(Indicator230)
        StateGauge12.Indicators.Add(Indicator231)
        StateGauge12.Indicators.Add(Indicator232)
        StateGauge12.Indicators.Add(Indicator233)
        StateGauge12.Indicators.Add(Indicator234)
        StateGauge12.Indicators.Add(Indicator235)
        StateGauge12.Indicators.Add(Indicator236)
        StateGauge12.Indicators.Add(Indicator237)
        StateGauge12.Indicators.Add(Indicator238)
        StateGauge12.Indicators.Add(Indicator239)
        StateGauge12.Indicators.Add(Indicator240)
        StateGauge12.Indicators.Add(Indicator241)
        StateGauge12.Indicators.Add(Indicator242)
        StateGauge12.Indicators.Add(Indicator243)
        StateGauge12.Indicators.Add(Indicator244)
        StateGauge12.Indicators.Add(Indicator245)
        StateGauge12.Indicators.Add(Indicator246)
        StateGauge12.Indicators.Add(Indicator247)
        StateGauge12.Indicators.Add(Indicator248)
        StateGauge12.Indicators.Add(Indicator249)
        StateGauge12.Indicators.Add(Indicator250)
        StateGauge12.Indicators.Add(Indicator251)
        StateGauge12.Indicators.Add(Indicator252)
        StateGauge12.Indicators.Add(Indicator253)
        StateGauge12.Indicators.Add(Indicator254)
        StateGauge12.Indicators.Add(Indicator255)
        StateGauge12.Indicators.Add(Indicator256)
        StateGauge12.Indicators.Add(Indicator257)
        StateGauge12.Indicators.Add(Indicator258)
        StateGauge12.IndicatorSetMode = Steware.Wincontrol.Gauges.IndicatorSetMode.Group
        StateGauge12.Location = New Steware.Wincontrol.Gauges.GaugeLocation(6.0!, 2.0!)
        StateGauge12.Name = "StateGauge0"
        StateGauge12.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.North
        StateGauge12.Size = New Steware.Wincontrol.Gauges.GaugeSize(27.0!, 96.0!)
        State32.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        State32.Name = "State"
        StateGauge12.States.Add(State32)
        StateGauge12.Value = 30.0!
        StateGauge13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))

        StateGauge13.IndicatorOffset = New System.Drawing.Point(0, 0)
        Indicator259.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator259.Name = "Indicator"
        Indicator259.ShadowOffset = 2
        Indicator260.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator260.Minimum = 2.5!
        Indicator260.Name = "Indicator0"
        Indicator260.ShadowOffset = 2
        Indicator261.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator261.Minimum = 5.0!
        Indicator261.Name = "Indicator1"
        Indicator261.ShadowOffset = 2
        Indicator262.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator262.Minimum = 7.5!
        Indicator262.Name = "Indicator2"
        Indicator262.ShadowOffset = 2
        Indicator263.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator263.Minimum = 10.0!
        Indicator263.Name = "Indicator3"
        Indicator263.ShadowOffset = 2
        Indicator264.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator264.Minimum = 12.5!
        Indicator264.Name = "Indicator4"
        Indicator264.ShadowOffset = 2
        Indicator265.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator265.Minimum = 15.0!
        Indicator265.Name = "Indicator5"
        Indicator265.ShadowOffset = 2
        Indicator266.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator266.Minimum = 17.5!
        Indicator266.Name = "Indicator6"
        Indicator266.ShadowOffset = 2
        Indicator267.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator267.Minimum = 20.0!
        Indicator267.Name = "Indicator7"
        Indicator267.ShadowOffset = 2
        Indicator268.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator268.Minimum = 22.5!
        Indicator268.Name = "Indicator8"
        Indicator268.ShadowOffset = 2
        Indicator269.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator269.Minimum = 25.0!
        Indicator269.Name = "Indicator9"
        Indicator269.ShadowOffset = 2
        Indicator270.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator270.Minimum = 27.5!
        Indicator270.Name = "Indicator10"
        Indicator270.ShadowOffset = 2
        Indicator271.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator271.Minimum = 30.0!
        Indicator271.Name = "Indicator11"
        Indicator271.ShadowOffset = 2
        Indicator272.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator272.Minimum = 32.5!
        Indicator272.Name = "Indicator12"
        Indicator272.ShadowOffset = 2
        Indicator273.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator273.Minimum = 35.0!
        Indicator273.Name = "Indicator13"
        Indicator273.ShadowOffset = 2
        Indicator274.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator274.Minimum = 37.5!
        Indicator274.Name = "Indicator14"
        Indicator274.ShadowOffset = 2
        Indicator275.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator275.Minimum = 40.0!
        Indicator275.Name = "Indicator15"
        Indicator275.ShadowOffset = 2
        Indicator276.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator276.Minimum = 42.5!
        Indicator276.Name = "Indicator16"
        Indicator276.ShadowOffset = 2
        Indicator277.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator277.Minimum = 45.0!
        Indicator277.Name = "Indicator17"
        Indicator277.ShadowOffset = 2
        Indicator278.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator278.Minimum = 47.5!
        Indicator278.Name = "Indicator18"
        Indicator278.ShadowOffset = 2
        Indicator279.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator279.Minimum = 50.0!
        Indicator279.Name = "Indicator19"
        Indicator279.ShadowOffset = 2
        Indicator280.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator280.Minimum = 52.5!
        Indicator280.Name = "Indicator20"
        Indicator280.ShadowOffset = 2
        Indicator281.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator281.Minimum = 55.0!
        Indicator281.Name = "Indicator21"
        Indicator281.ShadowOffset = 2
        Indicator282.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator282.Minimum = 57.5!
        Indicator282.Name = "Indicator22"
        Indicator282.ShadowOffset = 2
        Indicator283.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator283.Minimum = 60.0!
        Indicator283.Name = "Indicator23"
        Indicator283.ShadowOffset = 2
        Indicator284.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator284.Minimum = 62.5!
        Indicator284.Name = "Indicator24"
        Indicator284.ShadowOffset = 2
        Indicator285.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator285.Minimum = 65.0!
        Indicator285.Name = "Indicator25"
        Indicator285.ShadowOffset = 2
        Indicator286.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator286.Minimum = 67.5!
        Indicator286.Name = "Indicator26"
        Indicator286.ShadowOffset = 2
        Indicator287.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator287.Minimum = 70.0!
        Indicator287.Name = "Indicator27"
        Indicator287.ShadowOffset = 2
        Indicator288.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator288.Minimum = 72.5!
        Indicator288.Name = "Indicator28"
        Indicator288.ShadowOffset = 2
        Indicator289.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator289.Minimum = 75.0!
        Indicator289.Name = "Indicator29"
        Indicator289.ShadowOffset = 2
        Indicator290.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator290.Minimum = 77.5!
        Indicator290.Name = "Indicator30"
        Indicator290.ShadowOffset = 2
        Indicator291.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator291.Minimum = 80.0!
        Indicator291.Name = "Indicator31"
        Indicator291.ShadowOffset = 2
        Indicator292.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator292.Minimum = 82.5!
        Indicator292.Name = "Indicator32"
        Indicator292.ShadowOffset = 2
        Indicator293.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator293.Minimum = 85.0!
        Indicator293.Name = "Indicator33"
        Indicator293.ShadowOffset = 2
        Indicator294.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator294.Minimum = 87.5!
        Indicator294.Name = "Indicator34"
        Indicator294.ShadowOffset = 2
        Indicator295.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator295.Minimum = 90.0!
        Indicator295.Name = "Indicator35"
        Indicator295.ShadowOffset = 2
        Indicator296.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator296.Minimum = 92.5!
        Indicator296.Name = "Indicator36"
        Indicator296.ShadowOffset = 2
        Indicator297.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator297.Minimum = 95.0!
        Indicator297.Name = "Indicator37"
        Indicator297.ShadowOffset = 2
        Indicator298.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        Indicator298.Minimum = 97.5!
        Indicator298.Name = "Indicator38"
        Indicator298.ShadowOffset = 2
        StateGauge13.Indicators.Add(Indicator259)
        StateGauge13.Indicators.Add(Indicator260)
        StateGauge13.Indicators.Add(Indicator261)
        StateGauge13.Indicators.Add(Indicator262)
        StateGauge13.Indicators.Add(Indicator263)
        StateGauge13.Indicators.Add(Indicator264)
        StateGauge13.Indicators.Add(Indicator265)
        StateGauge13.Indicators.Add(Indicator266)
        StateGauge13.Indicators.Add(Indicator267)
        StateGauge13.Indicators.Add(Indicator268)
        StateGauge13.Indicators.Add(Indicator269)
        StateGauge13.Indicators.Add(Indicator270)
        StateGauge13.Indicators.Add(Indicator271)
        StateGauge13.Indicators.Add(Indicator272)
        StateGauge13.Indicators.Add(Indicator273)
        StateGauge13.Indicators.Add(Indicator274)
        StateGauge13.Indicators.Add(Indicator275)
        StateGauge13.Indicators.Add(Indicator276)
        StateGauge13.Indicators.Add(Indicator277)
        StateGauge13.Indicators.Add(Indicator278)
        StateGauge13.Indicators.Add(Indicator279)
        StateGauge13.Indicators.Add(Indicator280)
        StateGauge13.Indicators.Add(Indicator281)
        StateGauge13.Indicators.Add(Indicator282)
        StateGauge13.Indicators.Add(Indicator283)
        StateGauge13.Indicators.Add(Indicator284)
        StateGauge13.Indicators.Add(Indicator285)
        StateGauge13.Indicators.Add(Indicator286)
        StateGauge13.Indicators.Add(Indicator287)
        StateGauge13.Indicators.Add(Indicator288)
        StateGauge13.Indicators.Add(Indicator289)
        StateGauge13.Indicators.Add(Indicator290)
        StateGauge13.Indicators.Add(Indicator291)
        StateGauge13.Indicators.Add(Indicator292)
        StateGauge13.Indicators.Add(Indicator293)
        StateGauge13.Indicators.Add(Indicator294)
        StateGauge13.Indicators.Add(Indicator295)
        StateGauge13.Indicators.Add(Indicator296)
        StateGauge13.Indicators.Add(Indicator297)
        StateGauge13.Indicators.Add(Indicator298)
        StateGauge13.IndicatorSetMode = Steware.Wincontrol.Gauges.IndicatorSetMode.Group
        StateGauge13.Location = New Steware.Wincontrol.Gauges.GaugeLocation(67.0!, 2.0!)
        StateGauge13.Name = "StateGauge1"
        StateGauge13.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.North
        StateGauge13.Size = New Steware.Wincontrol.Gauges.GaugeSize(27.0!, 96.0!)
        State33.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        State33.Name = "State"
        StateGauge13.States.Add(State33)
        StateGauge13.Value = 50.0!
        Me.StateGauge1.StateGauges.Add(StateGauge11)
        Me.StateGauge1.StateGauges.Add(StateGauge12)
        Me.StateGauge1.StateGauges.Add(StateGauge13)
        Me.StateGauge1.TabIndex = 77
        Me.Label38.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(1, 1)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(300, 22)
        Me.Label38.TabIndex = 31
        Me.Label38.Text = "Multiple Indicators"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StateGauge2.AutoRedraw = False
        Me.StateGauge2.BackFrame.BackColor = System.Drawing.Color.Gray
        Me.StateGauge2.BackFrame.BackGradientEndColor = System.Drawing.Color.White
        Me.StateGauge2.BackFrame.BackGradientStyle = Steware.Wincontrol.Gauges.GradientStyle.E3dDialog
        Me.StateGauge2.BackFrame.BorderStyle = Steware.Wincontrol.Gauges.GaugeBorderStyle.Shadow
        Me.StateGauge2.BackFrame.BorderWidth = 0
        Me.StateGauge2.BackFrame.FrameInWidth = 1.0!
        Me.StateGauge2.BackFrame.FrameLight = System.Drawing.Color.White
        Me.StateGauge2.BackFrame.FrameOutWidth = 2.0!
        Me.StateGauge2.BackFrame.FrameShadow = System.Drawing.Color.Black
        Me.StateGauge2.BackFrame.GlassEffect = Steware.Wincontrol.Gauges.GlassEffectStyle.Plastic
        Me.StateGauge2.Location = New System.Drawing.Point(156, 34)
        Me.StateGauge2.Name = "StateGauge2"
        Me.StateGauge2.Size = New System.Drawing.Size(140, 338)
    End Sub

End Class
#End Region
