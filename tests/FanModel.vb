''' <summary>The formulas of the fan model (../shared/fan-library.md), to check the forms' values.</summary>
Friend Module FanModel
    Public Function Fan(id As String) As XElement
        Return XDocument.Load(Path.Combine(DataFolder, "fans.xml")).Root.Elements("fan").Single(Function(f) f.@id = id)
    End Function

    Public Function Number(fan As XElement, name As String) As Double
        Return Double.Parse(fan.Attribute(name).Value, Globalization.CultureInfo.InvariantCulture)
    End Function

    Public Function Density(temperature As Double, altitude As Double) As Double
        Return 1.293 * 273.15 / (273.15 + temperature) * Math.Exp(-altitude / 8435)
    End Function

    Public Function SpeedRatio(fan As XElement, rho As Double, flow As Double, psf As Double) As Double
        Return Math.Sqrt(psf * 1.2 / (rho * Number(fan, "pmax")) + (flow / Number(fan, "qmax")) ^ 2)
    End Function

    ''' <summary>Pe [W] at flow V [m3/h] and speed ratio r.</summary>
    Public Function InputPower(fan As XElement, rho As Double, flow As Double, r As Double) As Double
        Dim po0 = Number(fan, "po0")
        Dim x = flow / (r * Number(fan, "qmax"))
        Return rho / 1.2 * r ^ 3 * (po0 + (Number(fan, "pomax") - po0) * x) / (Number(fan, "etamot") / 100)
    End Function

    Public Function Formatted(value As Double, Optional format As String = "0.00") As String
        Return value.ToString(format, Globalization.CultureInfo.InvariantCulture)
    End Function
End Module
