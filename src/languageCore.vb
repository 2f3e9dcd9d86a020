''' <summary>
''' Holds every user-visible caption, message and unit list as a public, mutable String field that
''' starts with English text. langSUB replaces those values with texts read through a settingsCore
''' instance bound to settingsCore.Config.PrivateFile. Callers read the fields directly whenever
''' they show a message or fill a list. Code that reads a field before langSUB has run sees the
''' English default. Nothing in this module calls langSUB itself, so a caller has to run it before
''' the texts are first used.
''' </summary>
Module languageCore '''' This module retrieves variables from the configuration file. If change is done in the configuration file, it's able to make change without rebuilding app. Furthermore language specific file is defined and it's read from given folder
    ''' <summary>
    ''' The English values below are used until langSUB replaces them with texts from the culture
    ''' file.
    ''' </summary>
    Public lang As String = ""

    ''' <summary>
    ''' Labels for the two legs and the hypotenuse. Each can be translated on its own, because
    ''' langSUB looks up every key separately.
    ''' </summary>
    Public pythOdvB As String = "Ordinate (b)"
    Public pythOdvC As String = "Ordinate (c)"
    Public pythPrep As String = "Hypotenuse (a)"

    ''' <summary>
    ''' This pair of verdict texts is kept as separate keys. A culture file can translate one and
    ''' leave the other in English.
    ''' </summary>
    Public delitJePrvocislo As String = "IS prime number!"
    Public delitNeniPrvocislo As String = "IS NOT prime number!"

    ''' <summary>
    ''' The no-shape message pairs with ctyrChybaNadpis as its caption. The four info texts state
    ''' how many inputs each shape needs: one, two, two and three.
    ''' </summary>
    Public ctyrChybaText As String = "Mathelper.NET is not able to calculate values because no shape is selected. Please select shape to calculate."
    Public ctyrChybaNadpis As String = "Select a shape"
    Public ctyrInfoCtverec As String = "If you want to calculate square you have to fill out ONE value (a). Other values will be calculated after pushing Calculate button if possible. Empty textbox means result couldn't be calculated."
    Public ctyrInfoObdelnik As String = "If you want to calculate rectangle you have to fill out TWO values (a, b). Other values will be calculated after pushing Calculate button if possible. Empty textbox means result couldn't be calculated."
    Public ctyrInfoKosoctverec As String = "If you want to calculate rhombus you have to fill out TWO values (a, u). Other values will be calculated after pushing Calculate button if possible. Empty textbox means result couldn't be calculated."
    Public ctyrInfoLichobeznik As String = "If you want to calculate trapezoid you have to fill out THREE values (a, b, h). Other values will be calculated after pushing Calculate button if possible. Empty textbox means result couldn't be calculated."

    ''' <summary>
    ''' The range 1-1477 stated here matches the check in fibonacci (pocetcisel &lt; 1478).
    ''' </summary>
    Public poslFibonacciText As String = "Please input number between 1 and 1477. Higher count will not be calculated as it could result in overflow or onfinity. Greatest possible result is restricted by used data type."
    Public poslFibonacciNadpis As String = "Input proper value"
    ''' <summary>
    ''' These texts list every condition the sequence calculations check. A translation that drops a
    ''' condition leaves users without that hint, since nothing else explains the failure.
    ''' </summary>
    Public poslAritmText As String = "Calculation failed. Make sure these conditions were met. Both indexes (R and S) are filled in and R isn't equal to S, both values are filled in, number of elements (positive integer) is filled in (if not then only difference is calculated), R (index on the left) is smaller than S (index on the right), both indexes are integers (should be positive) and R differs from zero"
    Public poslAritmNadpis As String = "Calculation failed because of error"
    Public poslGeomText As String = "Calculation failed. Make sure these conditions were met. Both indexes (R and S) are filled in and R doesn't equal to S, both values are filled in, Ar and R aren't equal to zero, R (index on the left) is smaller than S (index on the right), both indexes are integers (should be positive)"
    Public poslNekonText As String = "Calculation failed. Make sure these conditions were met. A1 is filled in and isn't equal to zero, ratio is filled in and differs from zero"

    ''' <summary>
    ''' Each unit list here and below is one string of comma-separated items ending with a trailing
    ''' comma. The number in parentheses is the base of each number system.
    ''' </summary>
    Public prevodyComboCisla As String = "binary (2),octal (8),decimal (10),duodecimal (12),hexadecimal (16),"
    ''' <summary>
    ''' The order of these units must match the case indexes 0-8 in prev_volume and OBJEMtoX. For
    ''' example, index 1 is dm3 and index 8 is the barrel.
    ''' </summary>
    Public prevodyComboObjem As String = "ml/cm³,l/dm³,hl,m³,pint (USA),pint (UK),gallon (USA),gallon (UK),bll (barrel of petroleum),"
    Public prevodyComboObsah As String = "mm²,cm²,dm²,m²,a (are),ha (hectare),km²,foot²,yard²,mile²,"
    Public prevodyComboRychlost As String = "m/s,cm/h,m/h,km/h,mp/h,kn (knots),ft/s,M (Mach at sea level),c (light speed - vacuum),s (light speed - air),"
    ''' <summary>
    ''' The month is defined in the text itself as exactly 30 days, so a translation should keep
    ''' that definition.
    ''' </summary>
    Public prevodyComboCas As String = "s,µs,ms,min,hour,day,week,month (30 days),year,decade,century,millennium,"
    Public prevodyComboDelka As String = "m,cm,km,mi (mile),AU,fm (fermi),ft (foot),in (inch),nmi (naut. mile),yd (yard),"
    Public prevodyComboTeplota As String = "K (degree Kelvin),°C (degree Celsius),°F (degree Fahrenheit),"
    Public prevodyComboUhel As String = "rad,grad,deg,"
    Public prevodyComboHmotnost As String = "kg,g,mg,q (quintal),t (tone),pound (troy),pound (avoirdupois),ounce (avoirdupois),kt (carat),ct (metric carat),u (atomic mass unit),"
    Public prevodyComboEnergie As String = "J (joule),BTU-ISO (British thermal unit),cal (calorie),CHU-IT (Celsius heat unit),eV (electronvolt),Eh (atomic unit of energy),kW/h (kilowatt-hour),"
    Public prevodyComboTlak As String = "Pa (pascal),atm (standard atmosphere),at (technical atmosphere),bar,torr-mmHg (millimetre of mercury),psi (pound per square inch),"
    ''' <summary>
    ''' A translated list replaces the whole default string at once, so it has to keep the same
    ''' items in the same order. The positional rule described for prevodyComboObjem shows why.
    ''' </summary>
    Public prevodyComboObjemDat As String = "b (bit),J/K,B (byte),kB (kilobyte),MB (megabyte),GB (gigabyte),TB (terabyte),KiB (kibibyte),MiB (mebibyte),GiB (gibibyte),TiB (tebibyte),"
    Public prevodyChybaText As String = "Calculation failed. Make sure these conditions were met. Conversion type is selected, input and output unit is selected and input value is filled in (positive integer in case of number systems)"
    Public prevodyChybaText2 As String = "Please choose one conversion type."

    ''' <summary>
    ''' This text and its caption are shown together for features that are switched off.
    ''' </summary>
    Public nedostupneText As String = "This function is not available in this testing version."
    Public nedostupneNadpis As String = "Function is not available"

    ''' <summary>
    ''' These are the two verdicts of the infinite-series check. poslRadaNekon, further down, is a
    ''' separate text used for the sum.
    ''' </summary>
    Public nekonDiver As String = "DIVERGENT"
    Public nekonKonver As String = "CONVERGENT"

    Public aplikVerze As String = "Version: "
    ''' <summary>
    ''' The text asks for a restart because these fields change only when langSUB runs. This module
    ''' does not call langSUB by itself.
    ''' </summary>
    Public langZmenaText As String = "You have changed language settings of Mathelper.NET. You have to restart Mathelper.NET to changes to take effect. Do you want to restart Mathelper.NET now?"
    Public langZmenaNadpis As String = "Language changed"

    ''' <summary>
    ''' nekonecnageom shows this when |q| &gt;= 1.
    ''' </summary>
    Public poslRadaNekon As String = "Infinite sum"


    ''' <summary>
    ''' Overwrites each default above with the value from the culture file. GetSetting returns
    ''' Nothing for a missing key, and such a key keeps its English default, so a file just created
    ''' by settingsCore, which has no keys, leaves every string in English. Each GetSetting call
    ''' loads and parses the whole file again.
    ''' </summary>
    Sub langSUB()
        ' One settingsCore instance serves all the lookups below. The culture file used is
        ' therefore whatever settingsCore.Config.PrivateFile names at the moment langSUB runs.
        Dim xml As New Mathelper.NET.settingsCore(settingsCore.Config.PrivateFile)

        ' The two-argument If returns its first operand unless that operand is Nothing. For
        ' example, a missing pythOdvB key leaves "Ordinate (b)" in place, while any string the
        ' file returns replaces it.
        pythOdvB = If(xml.GetSetting("pythOdvB"), pythOdvB)
        pythOdvC = If(xml.GetSetting("pythOdvC"), pythOdvC)
        pythPrep = If(xml.GetSetting("pythPrep"), pythPrep)

        ' Pairs of related texts, such as these two verdicts, are looked up independently. A file
        ' holding only one of them gives a mix of translated and English text.
        delitJePrvocislo = If(xml.GetSetting("delitJePrvocislo"), delitJePrvocislo)
        delitNeniPrvocislo = If(xml.GetSetting("delitNeniPrvocislo"), delitNeniPrvocislo)

        ctyrChybaText = If(xml.GetSetting("ctyrChybaText"), ctyrChybaText)
        ctyrChybaNadpis = If(xml.GetSetting("ctyrChybaNadpis"), ctyrChybaNadpis)
        ctyrInfoCtverec = If(xml.GetSetting("ctyrInfoCtverec"), ctyrInfoCtverec)
        ctyrInfoObdelnik = If(xml.GetSetting("ctyrInfoObdelnik"), ctyrInfoObdelnik)
        ctyrInfoKosoctverec = If(xml.GetSetting("ctyrInfoKosoctverec"), ctyrInfoKosoctverec)
        ctyrInfoLichobeznik = If(xml.GetSetting("ctyrInfoLichobeznik"), ctyrInfoLichobeznik)

        poslFibonacciText = If(xml.GetSetting("poslFibonacciText"), poslFibonacciText)
        poslFibonacciNadpis = If(xml.GetSetting("poslFibonacciNadpis"), poslFibonacciNadpis)
        poslAritmText = If(xml.GetSetting("poslAritmText"), poslAritmText)
        poslAritmNadpis = If(xml.GetSetting("poslAritmNadpis"), poslAritmNadpis)
        poslGeomText = If(xml.GetSetting("poslGeomText"), poslGeomText)
        poslNekonText = If(xml.GetSetting("poslNekonText"), poslNekonText)

        ' If the file supplies a unit list with fewer or reordered items, it still replaces the
        ' default in full. The If fallback applies only when the key is absent.
        prevodyComboCisla = If(xml.GetSetting("prevodyComboCisla"), prevodyComboCisla)
        prevodyComboObjem = If(xml.GetSetting("prevodyComboObjem"), prevodyComboObjem)
        prevodyComboObsah = If(xml.GetSetting("prevodyComboObsah"), prevodyComboObsah)
        prevodyComboRychlost = If(xml.GetSetting("prevodyComboRychlost"), prevodyComboRychlost)
        prevodyComboCas = If(xml.GetSetting("prevodyComboCas"), prevodyComboCas)
        prevodyComboDelka = If(xml.GetSetting("prevodyComboDelka"), prevodyComboDelka)
        prevodyComboTeplota = If(xml.GetSetting("prevodyComboTeplota"), prevodyComboTeplota)
        prevodyComboHmotnost = If(xml.GetSetting("prevodyComboHmotnost"), prevodyComboHmotnost)
        prevodyComboEnergie = If(xml.GetSetting("prevodyComboEnergie"), prevodyComboEnergie)
        prevodyComboTlak = If(xml.GetSetting("prevodyComboTlak"), prevodyComboTlak)
        prevodyComboObjemDat = If(xml.GetSetting("prevodyComboObjemDat"), prevodyComboObjemDat)
        prevodyChybaText = If(xml.GetSetting("prevodyChybaText"), prevodyChybaText)
        prevodyChybaText2 = If(xml.GetSetting("prevodyChybaText2"), prevodyChybaText2)

        nedostupneText = If(xml.GetSetting("nedostupneText"), nedostupneText)
        nedostupneNadpis = If(xml.GetSetting("nedostupneNadpis"), nedostupneNadpis)

        ' Each key name here is spelled exactly like its field. When adding a new text, keep both
        ' names identical and add a matching line in this routine, or the field stays in English.
        nekonDiver = If(xml.GetSetting("nekonDiver"), nekonDiver)
        nekonKonver = If(xml.GetSetting("nekonKonver"), nekonKonver)

        aplikVerze = If(xml.GetSetting("aplikVerze"), aplikVerze)
        langZmenaText = If(xml.GetSetting("langZmenaText"), langZmenaText)
        langZmenaNadpis = If(xml.GetSetting("langZmenaNadpis"), langZmenaNadpis)

        ' The fallback is the field's current value, not its original English text. Running
        ' langSUB a second time after a key has been removed from the file therefore keeps the
        ' translation from the earlier run.
        poslRadaNekon = If(xml.GetSetting("poslRadaNekon"), poslRadaNekon)
    End Sub

End Module
