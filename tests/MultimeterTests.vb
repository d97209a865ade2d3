''' <summary>GUI_Multimetro, opened from the hub, against the board stand-in in mode 3.</summary>
<TestFixture>
Public Class MultimeterTests
    Inherits BoardTests

    Private Sub OpenMultimeter(ParamArray options As String())
        ConnectBoard({"mode=3"}.Concat(options).ToArray())
        OpenTab(Home.BtnHUB)
        Click(Hub.BtnMultimetro)
    End Sub

    <Test>
    Public Sub ReadingsShowWithTheirUnits()
        OpenMultimeter("ohm=220", "volt=4.98", "cap=47uF")
        Click(Multimetro.BtnVoltmetro)
        WaitFor(Function() Multimetro.SerialDataMultimetro.Text = "4.98 V", "the voltage")
        Click(Multimetro.BtnOmetro)
        WaitFor(Function() Multimetro.SerialDataMultimetro.Text = "220 Ω", "the resistance")
        Click(Multimetro.BtnCapacimetro)
        WaitFor(Function() Multimetro.SerialDataMultimetro.Text = " Attendere ", "the measurement")
        WaitFor(Function() Multimetro.SerialDataMultimetro.Text = "47 µF", "the capacitance")
        Assert.AreEqual(Color.Gold, Multimetro.lnCapacimetro.ForeColor)
    End Sub

    <Test>
    Public Sub NanofaradsShowWithTheirUnit()
        OpenMultimeter("cap=100nF")
        Click(Multimetro.BtnCapacimetro)
        ' An nF suffix gives code 4 and the reading 100.
        WaitFor(Function() Multimetro.SerialDataMultimetro.Text = "100 nF", "the capacitance")
    End Sub

    <Test>
    Public Sub WhileMeasuringTheOtherButtonsOnlyWarn()
        OpenMultimeter("ohm=220")
        Click(Multimetro.BtnCapacimetro)
        WaitFor(Function() Multimetro.SerialDataMultimetro.Text = " No CAP ", "no capacitor")
        Click(Multimetro.BtnCapacimetro)
        WaitFor(Function() Multimetro.SerialDataMultimetro.Text = " Attendere ", "the measurement")
        Dim shown = MessageBoxes.Count
        Click(Multimetro.BtnOmetro)
        StringAssert.Contains("Attendere la fine della misurazione", MessageBoxes(shown))
        WaitFor(Function() Multimetro.SerialDataMultimetro.Text = " No CAP ", "no capacitor")
        ' Three more board lines pass, and the text must still show no capacitor rather than the
        ' resistance.
        Pump(300)
        Assert.AreEqual(" No CAP ", Multimetro.SerialDataMultimetro.Text)
        Click(Multimetro.BtnOmetro)
        WaitFor(Function() Multimetro.SerialDataMultimetro.Text = "220 Ω", "the resistance after the measurement")
    End Sub
End Class
