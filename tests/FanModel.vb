''' <summary>The formulas of the fan model (../shared/fan-library.md), to check the forms' values.</summary>
Friend Module FanModel
    Public Function Fan(id As String) As XElement
        ' Reloads fans.xml on every call. Single throws when the id matches no fan or several
        ' fans, so a duplicate id in the data fails the test.
        Return XDocument.Load(Path.Combine(DataFolder, "fans.xml")).Root.Elements("fan").Single(Function(f) f.@id = id)
    End Function

    Public Function Number(fan As XElement, name As String) As Double
        ' InvariantCulture makes attributes like "1.5" parse with a dot whatever the machine's
        ' culture is.
        Return Double.Parse(fan.Attribute(name).Value, Globalization.CultureInfo.InvariantCulture)
    End Function

    Public Function Density(temperature As Double, altitude As Double) As Double
        ' Worked example: Density(20, 0) = 1.293 * 273.15 / 293.15 * Exp(0) ≈ 1.2048, the rho the
        ' operating point tests use.
        Return 1.293 * 273.15 / (273.15 + temperature) * Math.Exp(-altitude / 8435)
    End Function

    Public Function SpeedRatio(fan As XElement, rho As Double, flow As Double, psf As Double) As Double
        ' r = Sqrt(psf*1.2/(rho*pmax) + (flow/qmax)^2). With psf = 0 and flow = qmax, r = 1, and
        ' the tests take r * nmax as the expected speed.
        Return Math.Sqrt(psf * 1.2 / (rho * Number(fan, "pmax")) + (flow / Number(fan, "qmax")) ^ 2)
    End Function

    ''' <summary>Pe [W] at flow V [m3/h] and speed ratio r.</summary>
    Public Function InputPower(fan As XElement, rho As Double, flow As Double, r As Double) As Double
        Dim po0 = Number(fan, "po0")
        ' x is flow as a fraction of the reduced-speed maximum flow r*qmax. Power runs linearly
        ' from po0 to pomax in x, scales by r^3 and rho/1.2, and is divided by etamot as a
        ' percentage. For example, etamot 80 divides by 0.8.
        Dim x = flow / (r * Number(fan, "qmax"))
        Return rho / 1.2 * r ^ 3 * (po0 + (Number(fan, "pomax") - po0) * x) / (Number(fan, "etamot") / 100)
    End Function

    Public Function Formatted(value As Double, Optional format As String = "0.00") As String
        Return value.ToString(format, Globalization.CultureInfo.InvariantCulture)
    End Function
End Module

''' <summary>The quantities of the full-speed curve at flow V [m3/h], by the 005 button that fits them.</summary>
Friend Module FullSpeedCurve
    Public Function Value(fan As XElement, rho As Double, flow As Double, button As String) As Double
        ' Full speed is assumed here, so x is simply flow/qmax, unlike InputPower's r-scaled x.
        Dim x = flow / Number(fan, "qmax")
        Dim load = Number(fan, "po0") + (Number(fan, "pomax") - Number(fan, "po0")) * x
        ' Static pressure falls as 1 - x² from pmax*rho/1.2 at zero flow to 0 at qmax.
        Dim psf = Number(fan, "pmax") * rho / 1.2 * (1 - x * x)
        Dim po = rho / 1.2 * load
        Dim pe = po / (Number(fan, "etamot") / 100)
        ' At x = 1 the load equals pomax and the log term is 0, so lwa is the attribute unchanged.
        ' At lower loads it drops by 10·log10 of the load ratio.
        Dim lwa = Number(fan, "lwa") + 10 * Math.Log10(load / Number(fan, "pomax"))
        ' Each space-separated band level L adds 10^(L/10). This energy sum turns back into
        ' decibels only in the Case Else branch.
        Dim spectrum = fan.@spectrum.Split(" "c).Sum(Function(band) 10 ^ (Double.Parse(band, Globalization.CultureInfo.InvariantCulture) / 10))
        Select Case button
            Case "Pfa" : Return psf
            Case "n", "RPM" : Return Number(fan, "nmax")
            Case "Pt" : Return psf + rho / 2 * (flow / 3600 / Number(fan, "area")) ^ 2
            Case "Eta" : Return flow / 3600 * psf / pe * 100
            Case "P1" : Return pe
            ' Three-phase fans divide by √3 more. Any other phases value uses a factor of 1.
            Case "I" : Return pe / (Number(fan, "voltage") * Number(fan, "cosphi") * If(fan.@phases = "3", Math.Sqrt(3), 1))
            Case "Md" : Return po / (2 * Math.PI * Number(fan, "nmax") / 60) * 100
            Case "MEta" : Return Number(fan, "etamot")
            Case "LpA" : Return lwa - 8
            Case "LwA" : Return lwa
            ' Case Else serves "Sound", the last name in PolynomButtons.
            Case Else : Return lwa + 10 * Math.Log10(spectrum)
        End Select
    End Function
End Module
