#Region " Windows Form Designer generated code "
Partial Public Class Gauges
    Inherits Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Dim LinearScalerDribble11 As New Steware.Wincontrol.Gauges.StateGauge
        Dim IndicatorDribble176 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble177 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble178 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble180 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble181 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble182 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble183 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble184 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble185 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble186 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble187 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble188 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble189 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble190 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble192 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble193 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble194 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble195 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble196 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble197 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble198 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble199 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble200 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble201 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble202 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble204 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble205 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble206 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble207 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble208 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble209 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble210 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble211 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble212 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble213 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble214 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble215 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble216 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble217 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble218 As New Steware.Wincontrol.Gauges.Indicator
        Dim StateDribble31 As New Steware.Wincontrol.Gauges.State
        Dim LinearScalerDribble12 As New Steware.Wincontrol.Gauges.StateGauge
        Dim IndicatorDribble219 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble220 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble221 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble222 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble223 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble224 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble225 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble226 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble227 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble228 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble229 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble230 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble231 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble232 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble233 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble234 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble235 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble236 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble237 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble238 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble239 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble240 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble241 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble242 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble243 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble244 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble245 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble246 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble247 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble248 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble249 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble250 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble251 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble252 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble253 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble254 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble255 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble256 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble257 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble258 As New Steware.Wincontrol.Gauges.Indicator
        Dim StateDribble32 As New Steware.Wincontrol.Gauges.State
        Dim LinearScalerDribble13 As New Steware.Wincontrol.Gauges.StateGauge
        Dim IndicatorDribble259 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble260 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble261 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble262 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble263 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble264 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble265 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble266 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble267 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble268 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble269 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble270 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble271 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble272 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble273 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble274 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble275 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble276 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble277 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble278 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble279 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble280 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble281 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble282 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble283 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble284 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble285 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble286 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble287 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble288 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble289 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble290 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble291 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble292 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble293 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble294 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble295 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble296 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble297 As New Steware.Wincontrol.Gauges.Indicator
        Dim IndicatorDribble298 As New Steware.Wincontrol.Gauges.Indicator
        Dim StateDribble33 As New Steware.Wincontrol.Gauges.State
        Dim point44 As System.Drawing.Point
        Dim size10 As System.Drawing.Size
        Dim gaugeLocation4 As Steware.Wincontrol.Gauges.GaugeLocation
        Dim gaugeSize4 As Steware.Wincontrol.Gauges.GaugeSize
        LinearScalerDribble11.BackColor = System.Drawing.Color.Transparent

        point44 = New System.Drawing.Point(0, 0)
        LinearScalerDribble11.IndicatorOffset = point44
        IndicatorDribble176.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble176.Name = "Indicator"
        IndicatorDribble176.ShadowOffset = 2
        IndicatorDribble177.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble177.Minimum = 2.5!
        IndicatorDribble177.Name = "Indicator0"
        IndicatorDribble177.ShadowOffset = 2
        IndicatorDribble178.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble178.Minimum = 5.0!
        IndicatorDribble178.Name = "Indicator1"
        IndicatorDribble178.ShadowOffset = 2
        IndicatorDribble180.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble180.Minimum = 7.5!
        IndicatorDribble180.Name = "Indicator2"
        IndicatorDribble180.ShadowOffset = 2
        IndicatorDribble181.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble181.Minimum = 10.0!
        IndicatorDribble181.Name = "Indicator3"
        IndicatorDribble181.ShadowOffset = 2
        IndicatorDribble182.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble182.Minimum = 12.5!
        IndicatorDribble182.Name = "Indicator4"
        IndicatorDribble182.ShadowOffset = 2
        IndicatorDribble183.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble183.Minimum = 15.0!
        IndicatorDribble183.Name = "Indicator5"
        IndicatorDribble183.ShadowOffset = 2
        IndicatorDribble184.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble184.Minimum = 17.5!
        IndicatorDribble184.Name = "Indicator6"
        IndicatorDribble184.ShadowOffset = 2
        IndicatorDribble185.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble185.Minimum = 20.0!
        IndicatorDribble185.Name = "Indicator7"
        IndicatorDribble185.ShadowOffset = 2
        IndicatorDribble186.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble186.Minimum = 22.5!
        IndicatorDribble186.Name = "Indicator8"
        IndicatorDribble186.ShadowOffset = 2
        IndicatorDribble187.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble187.Minimum = 25.0!
        IndicatorDribble187.Name = "Indicator9"
        IndicatorDribble187.ShadowOffset = 2
        IndicatorDribble188.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble188.Minimum = 27.5!
        IndicatorDribble188.Name = "Indicator10"
        IndicatorDribble188.ShadowOffset = 2
        IndicatorDribble189.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble189.Minimum = 30.0!
        IndicatorDribble189.Name = "Indicator11"
        IndicatorDribble189.ShadowOffset = 2
        IndicatorDribble190.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble190.Minimum = 32.5!
        IndicatorDribble190.Name = "Indicator12"
        IndicatorDribble190.ShadowOffset = 2
        IndicatorDribble192.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble192.Minimum = 35.0!
        IndicatorDribble192.Name = "Indicator13"
        IndicatorDribble192.ShadowOffset = 2
        IndicatorDribble193.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble193.Minimum = 37.5!
        IndicatorDribble193.Name = "Indicator14"
        IndicatorDribble193.ShadowOffset = 2
        IndicatorDribble194.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble194.Minimum = 40.0!
        IndicatorDribble194.Name = "Indicator15"
        IndicatorDribble194.ShadowOffset = 2
        IndicatorDribble195.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble195.Minimum = 42.5!
        IndicatorDribble195.Name = "Indicator16"
        IndicatorDribble195.ShadowOffset = 2
        IndicatorDribble196.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble196.Minimum = 45.0!
        IndicatorDribble196.Name = "Indicator17"
        IndicatorDribble196.ShadowOffset = 2
        IndicatorDribble197.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble197.Minimum = 47.5!
        IndicatorDribble197.Name = "Indicator18"
        IndicatorDribble197.ShadowOffset = 2
        IndicatorDribble198.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble198.Minimum = 50.0!
        IndicatorDribble198.Name = "Indicator19"
        IndicatorDribble198.ShadowOffset = 2
        IndicatorDribble199.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble199.Minimum = 52.5!
        IndicatorDribble199.Name = "Indicator20"
        IndicatorDribble199.ShadowOffset = 2
        IndicatorDribble200.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble200.Minimum = 55.0!
        IndicatorDribble200.Name = "Indicator21"
        IndicatorDribble200.ShadowOffset = 2
        IndicatorDribble201.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble201.Minimum = 57.5!
        IndicatorDribble201.Name = "Indicator22"
        IndicatorDribble201.ShadowOffset = 2
        IndicatorDribble202.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble202.Minimum = 60.0!
        IndicatorDribble202.Name = "Indicator23"
        IndicatorDribble202.ShadowOffset = 2
        IndicatorDribble204.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble204.Minimum = 62.5!
        IndicatorDribble204.Name = "Indicator24"
        IndicatorDribble204.ShadowOffset = 2
        IndicatorDribble205.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble205.Minimum = 65.0!
        IndicatorDribble205.Name = "Indicator25"
        IndicatorDribble205.ShadowOffset = 2
        IndicatorDribble206.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble206.Minimum = 67.5!
        IndicatorDribble206.Name = "Indicator26"
        IndicatorDribble206.ShadowOffset = 2
        IndicatorDribble207.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble207.Minimum = 70.0!
        IndicatorDribble207.Name = "Indicator27"
        IndicatorDribble207.ShadowOffset = 2
        IndicatorDribble208.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble208.Minimum = 72.5!
        IndicatorDribble208.Name = "Indicator28"
        IndicatorDribble208.ShadowOffset = 2
        IndicatorDribble209.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble209.Minimum = 75.0!
        IndicatorDribble209.Name = "Indicator29"
        IndicatorDribble209.ShadowOffset = 2
        IndicatorDribble210.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble210.Minimum = 77.5!
        IndicatorDribble210.Name = "Indicator30"
        IndicatorDribble210.ShadowOffset = 2
        IndicatorDribble211.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble211.Minimum = 80.0!
        IndicatorDribble211.Name = "Indicator31"
        IndicatorDribble211.ShadowOffset = 2
        IndicatorDribble212.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble212.Minimum = 82.5!
        IndicatorDribble212.Name = "Indicator32"
        IndicatorDribble212.ShadowOffset = 2
        IndicatorDribble213.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble213.Minimum = 85.0!
        IndicatorDribble213.Name = "Indicator33"
        IndicatorDribble213.ShadowOffset = 2
        IndicatorDribble214.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble214.Minimum = 87.5!
        IndicatorDribble214.Name = "Indicator34"
        IndicatorDribble214.ShadowOffset = 2
        IndicatorDribble215.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble215.Minimum = 90.0!
        IndicatorDribble215.Name = "Indicator35"
        IndicatorDribble215.ShadowOffset = 2
        IndicatorDribble216.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble216.Minimum = 92.5!
        IndicatorDribble216.Name = "Indicator36"
        IndicatorDribble216.ShadowOffset = 2
        IndicatorDribble217.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble217.Minimum = 95.0!
        IndicatorDribble217.Name = "Indicator37"
        IndicatorDribble217.ShadowOffset = 2
        IndicatorDribble218.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(100, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble218.Minimum = 97.5!
        IndicatorDribble218.Name = "Indicator38"
        IndicatorDribble218.ShadowOffset = 2
        LinearScalerDribble11.Indicators.Add(IndicatorDribble176)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble177)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble178)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble180)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble181)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble182)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble183)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble184)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble185)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble186)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble187)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble188)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble189)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble190)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble192)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble193)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble194)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble195)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble196)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble197)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble198)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble199)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble200)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble201)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble202)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble204)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble205)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble206)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble207)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble208)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble209)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble210)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble211)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble212)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble213)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble214)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble215)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble216)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble217)
        LinearScalerDribble11.Indicators.Add(IndicatorDribble218)
        LinearScalerDribble11.IndicatorSetMode = Steware.Wincontrol.Gauges.IndicatorSetMode.Group
        gaugeLocation4 = New Steware.Wincontrol.Gauges.GaugeLocation(36.0!, 2.0!)
        LinearScalerDribble11.Location = gaugeLocation4
        LinearScalerDribble11.Name = "StateGauge"
        LinearScalerDribble11.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.North
        gaugeSize4 = New Steware.Wincontrol.Gauges.GaugeSize(27.0!, 96.0!)
        LinearScalerDribble11.Size = gaugeSize4
        StateDribble31.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        StateDribble31.Name = "State"
        LinearScalerDribble11.States.Add(StateDribble31)
        LinearScalerDribble11.Value = 20.0!
        LinearScalerDribble12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))

        point44 = New System.Drawing.Point(0, 0)
        LinearScalerDribble12.IndicatorOffset = point44
        IndicatorDribble219.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble219.Name = "Indicator"
        IndicatorDribble219.ShadowOffset = 2
        IndicatorDribble220.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble220.Minimum = 2.5!
        IndicatorDribble220.Name = "Indicator0"
        IndicatorDribble220.ShadowOffset = 2
        IndicatorDribble221.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble221.Minimum = 5.0!
        IndicatorDribble221.Name = "Indicator1"
        IndicatorDribble221.ShadowOffset = 2
        IndicatorDribble222.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble222.Minimum = 7.5!
        IndicatorDribble222.Name = "Indicator2"
        IndicatorDribble222.ShadowOffset = 2
        IndicatorDribble223.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble223.Minimum = 10.0!
        IndicatorDribble223.Name = "Indicator3"
        IndicatorDribble223.ShadowOffset = 2
        IndicatorDribble224.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble224.Minimum = 12.5!
        IndicatorDribble224.Name = "Indicator4"
        IndicatorDribble224.ShadowOffset = 2
        IndicatorDribble225.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble225.Minimum = 15.0!
        IndicatorDribble225.Name = "Indicator5"
        IndicatorDribble225.ShadowOffset = 2
        IndicatorDribble226.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble226.Minimum = 17.5!
        IndicatorDribble226.Name = "Indicator6"
        IndicatorDribble226.ShadowOffset = 2
        IndicatorDribble227.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble227.Minimum = 20.0!
        IndicatorDribble227.Name = "Indicator7"
        IndicatorDribble227.ShadowOffset = 2
        IndicatorDribble228.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble228.Minimum = 22.5!
        IndicatorDribble228.Name = "Indicator8"
        IndicatorDribble228.ShadowOffset = 2
        IndicatorDribble229.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble229.Minimum = 25.0!
        IndicatorDribble229.Name = "Indicator9"
        IndicatorDribble229.ShadowOffset = 2
        IndicatorDribble230.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble230.Minimum = 27.5!
        IndicatorDribble230.Name = "Indicator10"
        IndicatorDribble230.ShadowOffset = 2
        IndicatorDribble231.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble231.Minimum = 30.0!
        IndicatorDribble231.Name = "Indicator11"
        IndicatorDribble231.ShadowOffset = 2
        IndicatorDribble232.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble232.Minimum = 32.5!
        IndicatorDribble232.Name = "Indicator12"
        IndicatorDribble232.ShadowOffset = 2
        IndicatorDribble233.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble233.Minimum = 35.0!
        IndicatorDribble233.Name = "Indicator13"
        IndicatorDribble233.ShadowOffset = 2
        IndicatorDribble234.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble234.Minimum = 37.5!
        IndicatorDribble234.Name = "Indicator14"
        IndicatorDribble234.ShadowOffset = 2
        IndicatorDribble235.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble235.Minimum = 40.0!
        IndicatorDribble235.Name = "Indicator15"
        IndicatorDribble235.ShadowOffset = 2
        IndicatorDribble236.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble236.Minimum = 42.5!
        IndicatorDribble236.Name = "Indicator16"
        IndicatorDribble236.ShadowOffset = 2
        IndicatorDribble237.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble237.Minimum = 45.0!
        IndicatorDribble237.Name = "Indicator17"
        IndicatorDribble237.ShadowOffset = 2
        IndicatorDribble238.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble238.Minimum = 47.5!
        IndicatorDribble238.Name = "Indicator18"
        IndicatorDribble238.ShadowOffset = 2
        IndicatorDribble239.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble239.Minimum = 50.0!
        IndicatorDribble239.Name = "Indicator19"
        IndicatorDribble239.ShadowOffset = 2
        IndicatorDribble240.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble240.Minimum = 52.5!
        IndicatorDribble240.Name = "Indicator20"
        IndicatorDribble240.ShadowOffset = 2
        IndicatorDribble241.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble241.Minimum = 55.0!
        IndicatorDribble241.Name = "Indicator21"
        IndicatorDribble241.ShadowOffset = 2
        IndicatorDribble242.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble242.Minimum = 57.5!
        IndicatorDribble242.Name = "Indicator22"
        IndicatorDribble242.ShadowOffset = 2
        IndicatorDribble243.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble243.Minimum = 60.0!
        IndicatorDribble243.Name = "Indicator23"
        IndicatorDribble243.ShadowOffset = 2
        IndicatorDribble244.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble244.Minimum = 62.5!
        IndicatorDribble244.Name = "Indicator24"
        IndicatorDribble244.ShadowOffset = 2
        IndicatorDribble245.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble245.Minimum = 65.0!
        IndicatorDribble245.Name = "Indicator25"
        IndicatorDribble245.ShadowOffset = 2
        IndicatorDribble246.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble246.Minimum = 67.5!
        IndicatorDribble246.Name = "Indicator26"
        IndicatorDribble246.ShadowOffset = 2
        IndicatorDribble247.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble247.Minimum = 70.0!
        IndicatorDribble247.Name = "Indicator27"
        IndicatorDribble247.ShadowOffset = 2
        IndicatorDribble248.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble248.Minimum = 72.5!
        IndicatorDribble248.Name = "Indicator28"
        IndicatorDribble248.ShadowOffset = 2
        IndicatorDribble249.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble249.Minimum = 75.0!
        IndicatorDribble249.Name = "Indicator29"
        IndicatorDribble249.ShadowOffset = 2
        IndicatorDribble250.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble250.Minimum = 77.5!
        IndicatorDribble250.Name = "Indicator30"
        IndicatorDribble250.ShadowOffset = 2
        IndicatorDribble251.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble251.Minimum = 80.0!
        IndicatorDribble251.Name = "Indicator31"
        IndicatorDribble251.ShadowOffset = 2
        IndicatorDribble252.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble252.Minimum = 82.5!
        IndicatorDribble252.Name = "Indicator32"
        IndicatorDribble252.ShadowOffset = 2
        IndicatorDribble253.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble253.Minimum = 85.0!
        IndicatorDribble253.Name = "Indicator33"
        IndicatorDribble253.ShadowOffset = 2
        IndicatorDribble254.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble254.Minimum = 87.5!
        IndicatorDribble254.Name = "Indicator34"
        IndicatorDribble254.ShadowOffset = 2
        IndicatorDribble255.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble255.Minimum = 90.0!
        IndicatorDribble255.Name = "Indicator35"
        IndicatorDribble255.ShadowOffset = 2
        IndicatorDribble256.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble256.Minimum = 92.5!
        IndicatorDribble256.Name = "Indicator36"
        IndicatorDribble256.ShadowOffset = 2
        IndicatorDribble257.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble257.Minimum = 95.0!
        IndicatorDribble257.Name = "Indicator37"
        IndicatorDribble257.ShadowOffset = 2
        IndicatorDribble258.Color = System.Drawing.Color.FromArgb(CType(CType(139, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        IndicatorDribble258.Minimum = 97.5!
        IndicatorDribble258.Name = "Indicator38"
        IndicatorDribble258.ShadowOffset = 2
        LinearScalerDribble12.Indicators.Add(IndicatorDribble219)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble220)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble221)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble222)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble223)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble224)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble225)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble226)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble227)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble228)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble229)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble230)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble231)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble232)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble233)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble234)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble235)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble236)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble237)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble238)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble239)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble240)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble241)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble242)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble243)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble244)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble245)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble246)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble247)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble248)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble249)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble250)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble251)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble252)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble253)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble254)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble255)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble256)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble257)
        LinearScalerDribble12.Indicators.Add(IndicatorDribble258)
        LinearScalerDribble12.IndicatorSetMode = Steware.Wincontrol.Gauges.IndicatorSetMode.Group
        gaugeLocation4 = New Steware.Wincontrol.Gauges.GaugeLocation(6.0!, 2.0!)
        LinearScalerDribble12.Location = gaugeLocation4
        LinearScalerDribble12.Name = "StateGauge0"
        LinearScalerDribble12.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.North
        gaugeSize4 = New Steware.Wincontrol.Gauges.GaugeSize(27.0!, 96.0!)
        LinearScalerDribble12.Size = gaugeSize4
        StateDribble32.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        StateDribble32.Name = "State"
        LinearScalerDribble12.States.Add(StateDribble32)
        LinearScalerDribble12.Value = 30.0!
        LinearScalerDribble13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))

        point44 = New System.Drawing.Point(0, 0)
        LinearScalerDribble13.IndicatorOffset = point44
        IndicatorDribble259.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble259.Name = "Indicator"
        IndicatorDribble259.ShadowOffset = 2
        IndicatorDribble260.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble260.Minimum = 2.5!
        IndicatorDribble260.Name = "Indicator0"
        IndicatorDribble260.ShadowOffset = 2
        IndicatorDribble261.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble261.Minimum = 5.0!
        IndicatorDribble261.Name = "Indicator1"
        IndicatorDribble261.ShadowOffset = 2
        IndicatorDribble262.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble262.Minimum = 7.5!
        IndicatorDribble262.Name = "Indicator2"
        IndicatorDribble262.ShadowOffset = 2
        IndicatorDribble263.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble263.Minimum = 10.0!
        IndicatorDribble263.Name = "Indicator3"
        IndicatorDribble263.ShadowOffset = 2
        IndicatorDribble264.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble264.Minimum = 12.5!
        IndicatorDribble264.Name = "Indicator4"
        IndicatorDribble264.ShadowOffset = 2
        IndicatorDribble265.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble265.Minimum = 15.0!
        IndicatorDribble265.Name = "Indicator5"
        IndicatorDribble265.ShadowOffset = 2
        IndicatorDribble266.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble266.Minimum = 17.5!
        IndicatorDribble266.Name = "Indicator6"
        IndicatorDribble266.ShadowOffset = 2
        IndicatorDribble267.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble267.Minimum = 20.0!
        IndicatorDribble267.Name = "Indicator7"
        IndicatorDribble267.ShadowOffset = 2
        IndicatorDribble268.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble268.Minimum = 22.5!
        IndicatorDribble268.Name = "Indicator8"
        IndicatorDribble268.ShadowOffset = 2
        IndicatorDribble269.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble269.Minimum = 25.0!
        IndicatorDribble269.Name = "Indicator9"
        IndicatorDribble269.ShadowOffset = 2
        IndicatorDribble270.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble270.Minimum = 27.5!
        IndicatorDribble270.Name = "Indicator10"
        IndicatorDribble270.ShadowOffset = 2
        IndicatorDribble271.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble271.Minimum = 30.0!
        IndicatorDribble271.Name = "Indicator11"
        IndicatorDribble271.ShadowOffset = 2
        IndicatorDribble272.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble272.Minimum = 32.5!
        IndicatorDribble272.Name = "Indicator12"
        IndicatorDribble272.ShadowOffset = 2
        IndicatorDribble273.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble273.Minimum = 35.0!
        IndicatorDribble273.Name = "Indicator13"
        IndicatorDribble273.ShadowOffset = 2
        IndicatorDribble274.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble274.Minimum = 37.5!
        IndicatorDribble274.Name = "Indicator14"
        IndicatorDribble274.ShadowOffset = 2
        IndicatorDribble275.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble275.Minimum = 40.0!
        IndicatorDribble275.Name = "Indicator15"
        IndicatorDribble275.ShadowOffset = 2
        IndicatorDribble276.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble276.Minimum = 42.5!
        IndicatorDribble276.Name = "Indicator16"
        IndicatorDribble276.ShadowOffset = 2
        IndicatorDribble277.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble277.Minimum = 45.0!
        IndicatorDribble277.Name = "Indicator17"
        IndicatorDribble277.ShadowOffset = 2
        IndicatorDribble278.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble278.Minimum = 47.5!
        IndicatorDribble278.Name = "Indicator18"
        IndicatorDribble278.ShadowOffset = 2
        IndicatorDribble279.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble279.Minimum = 50.0!
        IndicatorDribble279.Name = "Indicator19"
        IndicatorDribble279.ShadowOffset = 2
        IndicatorDribble280.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble280.Minimum = 52.5!
        IndicatorDribble280.Name = "Indicator20"
        IndicatorDribble280.ShadowOffset = 2
        IndicatorDribble281.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble281.Minimum = 55.0!
        IndicatorDribble281.Name = "Indicator21"
        IndicatorDribble281.ShadowOffset = 2
        IndicatorDribble282.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble282.Minimum = 57.5!
        IndicatorDribble282.Name = "Indicator22"
        IndicatorDribble282.ShadowOffset = 2
        IndicatorDribble283.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble283.Minimum = 60.0!
        IndicatorDribble283.Name = "Indicator23"
        IndicatorDribble283.ShadowOffset = 2
        IndicatorDribble284.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble284.Minimum = 62.5!
        IndicatorDribble284.Name = "Indicator24"
        IndicatorDribble284.ShadowOffset = 2
        IndicatorDribble285.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble285.Minimum = 65.0!
        IndicatorDribble285.Name = "Indicator25"
        IndicatorDribble285.ShadowOffset = 2
        IndicatorDribble286.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble286.Minimum = 67.5!
        IndicatorDribble286.Name = "Indicator26"
        IndicatorDribble286.ShadowOffset = 2
        IndicatorDribble287.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble287.Minimum = 70.0!
        IndicatorDribble287.Name = "Indicator27"
        IndicatorDribble287.ShadowOffset = 2
        IndicatorDribble288.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble288.Minimum = 72.5!
        IndicatorDribble288.Name = "Indicator28"
        IndicatorDribble288.ShadowOffset = 2
        IndicatorDribble289.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble289.Minimum = 75.0!
        IndicatorDribble289.Name = "Indicator29"
        IndicatorDribble289.ShadowOffset = 2
        IndicatorDribble290.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble290.Minimum = 77.5!
        IndicatorDribble290.Name = "Indicator30"
        IndicatorDribble290.ShadowOffset = 2
        IndicatorDribble291.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble291.Minimum = 80.0!
        IndicatorDribble291.Name = "Indicator31"
        IndicatorDribble291.ShadowOffset = 2
        IndicatorDribble292.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble292.Minimum = 82.5!
        IndicatorDribble292.Name = "Indicator32"
        IndicatorDribble292.ShadowOffset = 2
        IndicatorDribble293.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble293.Minimum = 85.0!
        IndicatorDribble293.Name = "Indicator33"
        IndicatorDribble293.ShadowOffset = 2
        IndicatorDribble294.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble294.Minimum = 87.5!
        IndicatorDribble294.Name = "Indicator34"
        IndicatorDribble294.ShadowOffset = 2
        IndicatorDribble295.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble295.Minimum = 90.0!
        IndicatorDribble295.Name = "Indicator35"
        IndicatorDribble295.ShadowOffset = 2
        IndicatorDribble296.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble296.Minimum = 92.5!
        IndicatorDribble296.Name = "Indicator36"
        IndicatorDribble296.ShadowOffset = 2
        IndicatorDribble297.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble297.Minimum = 95.0!
        IndicatorDribble297.Name = "Indicator37"
        IndicatorDribble297.ShadowOffset = 2
        IndicatorDribble298.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(139, Byte), Integer))
        IndicatorDribble298.Minimum = 97.5!
        IndicatorDribble298.Name = "Indicator38"
        IndicatorDribble298.ShadowOffset = 2
        LinearScalerDribble13.Indicators.Add(IndicatorDribble259)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble260)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble261)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble262)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble263)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble264)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble265)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble266)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble267)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble268)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble269)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble270)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble271)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble272)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble273)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble274)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble275)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble276)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble277)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble278)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble279)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble280)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble281)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble282)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble283)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble284)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble285)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble286)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble287)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble288)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble289)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble290)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble291)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble292)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble293)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble294)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble295)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble296)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble297)
        LinearScalerDribble13.Indicators.Add(IndicatorDribble298)
        LinearScalerDribble13.IndicatorSetMode = Steware.Wincontrol.Gauges.IndicatorSetMode.Group
        gaugeLocation4 = New Steware.Wincontrol.Gauges.GaugeLocation(67.0!, 2.0!)
        LinearScalerDribble13.Location = gaugeLocation4
        LinearScalerDribble13.Name = "StateGauge1"
        LinearScalerDribble13.Orientation = Steware.Wincontrol.Gauges.OrientationStyle.North
        gaugeSize4 = New Steware.Wincontrol.Gauges.GaugeSize(27.0!, 96.0!)
        LinearScalerDribble13.Size = gaugeSize4
        StateDribble33.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        StateDribble33.Name = "State"
        LinearScalerDribble13.States.Add(StateDribble33)
        LinearScalerDribble13.Value = 50.0!
        Me.StateGauge1.StateGauges.Add(LinearScalerDribble11)
        Me.StateGauge1.StateGauges.Add(LinearScalerDribble12)
        Me.StateGauge1.StateGauges.Add(LinearScalerDribble13)
        Me.StateGauge1.TabIndex = 77
        Me.Label38.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        point44 = New System.Drawing.Point(1, 1)
        Me.Label38.Location = point44
        Me.Label38.Name = "Label38"
        size10 = New System.Drawing.Size(300, 22)
        Me.Label38.Size = size10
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
        point44 = New System.Drawing.Point(156, 34)
        Me.StateGauge2.Location = point44
        Me.StateGauge2.Name = "StateGauge2"
        size10 = New System.Drawing.Size(140, 338)
        Me.StateGauge2.Size = size10
    End Sub

End Class
#End Region
