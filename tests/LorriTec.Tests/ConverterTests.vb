Imports System.Globalization
Imports System.Threading

''' <summary>
''' One test a converter page, typed, picked and swapped as a user does; then the rules they share.
''' </summary>
Public Class ConverterTests

    ''' <summary>
    ''' Type sets the text and raises Enter, so the Enter handler fills areatext2. The page starts
    ''' at acre to square kilometre, and 1 ac is 4046.8564224 m², which is 0.0040468564224 km².
    ''' </summary>
    <Fact>
    Sub AreaConvertsOnEnterAndSwaps()
        OnOwnThread(
            Sub()
                Dim page = Pages.AreaForm
                page.Show()
                Type(page.areatext1, "1")
                Assert.Equal("0.0040468564224", page.areatext2.Text)
                ' tradebutt exchanges the units, labels and texts and converts back. The round
                ' trip through Double only has to come within 9 decimal places of 1.
                Click(page.tradebutt)
                Assert.Equal({"Square Kilometre", "Acre", "km²", "ac"}, {page.areabox1.Text, page.areabox2.Text, page.arealab1.Text, page.arealab2.Text})
                Assert.Equal("0.0040468564224", page.areatext1.Text)
                Assert.Equal(1, CDbl(page.areatext2.Text), 9)
            End Sub)
    End Sub

    <Fact>
    Sub CapacityConvertsOnConvertAndSwaps()
        OnOwnThread(
            Sub()
                Dim page = Pages.CapacityVolumeForm
                page.Show()
                page.voltext1.Text = "2"
                ' This page converts on calbutt: 2 l is 2000 cc.
                Click(page.calbutt)
                Assert.Equal("2000", page.voltext2.Text)
                Click(page.tradebutt)
                Assert.Equal({"Cubic Centimetre", "Litre", "cc", "l", "2000", "2"}, {page.volbox1.Text, page.volbox2.Text, page.vollab1.Text, page.vollab2.Text, page.voltext1.Text, page.voltext2.Text})

                ' Under a decimal comma, a typed fraction and a shown one are read whole.
                Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
                ' Under de-DE, 2,5 cc must give 0,0025 l. If the comma were not read as the
                ' decimal mark, Val would read 2 and the result would be 0,002.
                page.voltext1.Text = "2,5"
                Click(page.calbutt)
                Assert.Equal("0,0025", page.voltext2.Text)
                ' The swap reads the shown "0,0025" back whole and converts it to 2,5 cc.
                Click(page.tradebutt)
                Assert.Equal("2,5", page.voltext2.Text)
            End Sub)
    End Sub

    <Fact>
    Sub DataConvertsOnEnterAndSwaps()
        OnOwnThread(
            Sub()
                Dim page = Pages.DataForm
                page.Show()
                ' Load sets the default units before anything is typed.
                Assert.Equal({"GB", "MB"}, {page.datlab1.Text, page.datlab2.Text})
                ' Expects 2048, so 1 GB counts as 1024 MB.
                Type(page.dattext1, "2")
                Assert.Equal("2048", page.dattext2.Text)
                Click(page.tradebutt)
                Assert.Equal({"Megabyte", "Gigabyte", "MB", "GB", "2048", "2"}, {page.datbox1.Text, page.datbox2.Text, page.datlab1.Text, page.datlab2.Text, page.dattext1.Text, page.dattext2.Text})
            End Sub)
    End Sub

    <Fact>
    Sub DistanceConvertsOnEnterAndSwaps()
        OnOwnThread(
            Sub()
                Dim page = Pages.DistanceLengthForm
                page.Show()
                ' 1 m is about 39.3700787 in, so only 6 decimal places are compared.
                Type(page.lengthtext1, "1")
                Assert.Equal(39.3700787, CDbl(page.lengthtext2.Text), 6)
                Click(page.tradebutt)
                Assert.Equal({"Inch", "Metre", "in", "m"}, {page.lengthbox1.Text, page.lengthbox2.Text, page.lengthlab1.Text, page.lengthlab2.Text})
                Assert.Equal(1, CDbl(page.lengthtext2.Text), 9)
            End Sub)
    End Sub

    <Fact>
    Sub DistanceConvertsTheThaiUnits()
        OnOwnThread(
            Sub()
                Dim page = Pages.DistanceLengthForm
                page.Show()
                ' Setting SelectedItem in code also converts. 1 วา is expected as 2 m, and วา has
                ' an empty unit label.
                page.lengthbox1.SelectedItem = "วา"
                page.lengthbox2.SelectedItem = "Metre"
                Type(page.lengthtext1, "1")
                Assert.Equal({"2", "", "m"}, {page.lengthtext2.Text, page.lengthlab1.Text, page.lengthlab2.Text})
                ' Changing the picks alone reconverts the typed 1: one เส้น is expected as 20 วา.
                page.lengthbox1.SelectedItem = "เส้น"
                page.lengthbox2.SelectedItem = "วา"
                Assert.Equal("20", page.lengthtext2.Text)
            End Sub)
    End Sub

    <Fact>
    Sub MassConvertsOnConvertAndSwaps()
        OnOwnThread(
            Sub()
                Dim page = Pages.MassWeightForm
                page.Show()
                page.masstext1.Text = "1"
                Click(page.calbutt)
                ' Compared to 4 decimal places: 1 tonne is about 78.7365 quarters.
                Assert.Equal(78.7365, CDbl(page.masstext2.Text), 4)
                Click(page.tradebutt)
                Assert.Equal({"Quarter", "Tonne", "qrt", "t"}, {page.massbox1.Text, page.massbox2.Text, page.masslab1.Text, page.masslab2.Text})
                Assert.Equal(1, CDbl(page.masstext2.Text), 9)

                ' CDbl in the asserts follows the thread's culture. Under de-DE it reads the comma
                ' result back whole, and the round trip still comes within 9 places of 1.
                Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
                page.masstext1.Text = "1"
                Click(page.calbutt)
                Click(page.tradebutt)
                Assert.Equal(1, CDbl(page.masstext2.Text), 9)
            End Sub)
    End Sub

    <Fact>
    Sub TemperatureConvertsOnEnterAndSwaps()
        OnOwnThread(
            Sub()
                Dim page = Pages.TemperatureForm
                page.Show()
                ' Expects 32 before anything is typed, the Fahrenheit value of 0 °C.
                Assert.Equal("32", page.temptext2.Text)
                Type(page.temptext1, "100")
                ' 100 °C is 212 °F.
                Assert.Equal("212", page.temptext2.Text)
                Click(page.tradebutt)
                Assert.Equal({"degree Fahrenheit", "degree Celsius", "°F", "°C", "212", "100"}, {page.tempbox1.Text, page.tempbox2.Text, page.templab1.Text, page.templab2.Text, page.temptext1.Text, page.temptext2.Text})
            End Sub)
    End Sub

    <Fact>
    Sub TimeConvertsOnConvertAndSwaps()
        OnOwnThread(
            Sub()
                Dim page = Pages.TimeForm
                page.Show()
                page.timetext1.Text = "90"
                Click(page.calbutt)
                ' 90 sec is 1.5 min.
                Assert.Equal("1.5", page.timetext2.Text)
                Click(page.tradebutt)
                Assert.Equal({"Minute", "Second", "min", "sec", "1.5", "90"}, {page.timebox1.Text, page.Timebox2.Text, page.timelab1.Text, page.Timelab2.Text, page.timetext1.Text, page.timetext2.Text})

                Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
                ' With time back as seconds to minutes, the culture now shows the result as "1,5".
                ' The next swap reads "1,5" minutes back as 90 seconds.
                Click(page.tradebutt)
                Assert.Equal("1,5", page.timetext2.Text)
                Click(page.tradebutt)
                Assert.Equal("90", page.timetext2.Text)
            End Sub)
    End Sub

    <Fact>
    Sub InputReadsOnlyItsLeadingNumber()
        OnOwnThread(
            Sub()
                Dim page = Pages.TimeForm
                page.Show()
                ' Val reads only the leading number: "90abc" gives 90, which is 1.5 min. "abc"
                ' gives 0.
                Type(page.timetext1, "90abc")
                Assert.Equal("1.5", page.timetext2.Text)
                Type(page.timetext1, "abc")
                Assert.Equal("0", page.timetext2.Text)
            End Sub)
    End Sub

    <Fact>
    Sub PickingAUnitConvertsAtOnce()
        OnOwnThread(
            Sub()
                Dim page = Pages.TemperatureForm
                page.Show()
                ' No Enter is pressed here, so the conversion must come from picking a unit: 100
                ' °C is 373.15 K.
                page.temptext1.Text = "100"
                page.tempbox2.SelectedItem = "Kelvin"
                Assert.Equal({"373.15", "K"}, {page.temptext2.Text, page.templab2.Text})
                page.tempbox1.SelectedItem = "degree Delisle"
                ' 100 °De is 373.15 − 100 × 2/3, about 306.4833 K. Only the first 16 characters
                ' are compared, because the repeating tail depends on how the Double is printed.
                Assert.Equal({"306.483333333333", "°D"}, {page.temptext2.Text.Substring(0, 16), page.templab1.Text})
            End Sub)
    End Sub

    <Fact>
    Sub ResultStaysWhileTheOtherUnitMatchesNothing()
        OnOwnThread(
            Sub()
                ' Before Load picks the defaults, the target box is empty and matches no unit.
                Dim page = Pages.AreaForm
                ' AreaForm is not shown, so Load has not run. Picking Hectare updates its label to
                ' "ha" but leaves "kept" in the result box.
                page.areatext2.Text = "kept"
                page.areabox1.SelectedItem = "Hectare"
                Assert.Equal({"kept", "ha"}, {page.areatext2.Text, page.arealab1.Text})
            End Sub)
    End Sub
End Class
