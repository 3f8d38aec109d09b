Partial Module UNITS
    ''' <summary>
    ''' Fills every lookup table in one pass: subject names, the category names under each subject,
    ''' the unit entries of each category, and the two temperature matrices. Everything shares one
    ''' numbering. The first index of Cats and U is the position in Subj, and the second index of U
    ''' is the category's second index in Cats. Every assignment is either a constant or a copy of
    ''' an entry already set above, so a second call writes the same values again.
    ''' </summary>
    Public Sub Load_Units()
        ' The position of each name is its subject number. Cats and U are indexed by it, so
        ' reordering this list means moving their rows as well.
        Subj(0) = "Chemistry"
        ' The subject number is what every consumer of these tables passes as the first index. Any
        ' code that turns a chosen subject into a number must use the same order, so "Electricity"
        ' has to stay at 1 here, in Cats(1, …) and in U(1, …).
        Subj(1) = "Electricity"
        Subj(2) = "Environment"
        Subj(3) = "General"
        Subj(4) = "Fluid Mechanics"
        Subj(5) = "Heat and Mass Transfer"
        Subj(6) = "HVAC"
        Subj(7) = "Light"
        Subj(8) = "Magnetism"
        Subj(9) = "Mathematics"
        Subj(10) = "Mechanics"
        Subj(11) = "Oil & Gas"
        Subj(12) = "Radiation"
        ' 13 is the highest subject number written here, and U and Cats rows are filled for
        ' subjects 0 to 13. The first dimension of Subj, Cats and U must therefore reach at least
        ' 13, or the first assignment past its bound raises an IndexOutOfRangeException and the
        ' rest of the table is left unfilled.
        Subj(13) = "Thermodynamics"


        ' The second index is the category number within the subject and selects U(subject,
        ' category, …). Subjects hold different numbers of categories, from 4 for Radiation to 13
        ' for Heat and Mass Transfer and Mechanics.
        Cats(0, 0) = "Mass concentration"
        Cats(0, 1) = "Mass reaction rate"
        Cats(0, 2) = "Molality"
        Cats(0, 3) = "Molar concentration"
        Cats(0, 4) = "Molar energy"
        Cats(0, 5) = "Molar entropy"
        Cats(0, 6) = "Molar flux"
        Cats(0, 7) = "Molar reaction rate"
        Cats(0, 8) = "Molar volume"
        ' Six categories are named Temperature: Chemistry 9, General 9, Heat and Mass Transfer 11,
        ' HVAC 9, Oil & Gas 6 and Thermodynamics 9. Each one's U rows hold °C, °F, K and °R at
        ' unit indexes 0 to 3. That lets the same unit index serve directly as the row or column
        ' of Tempscale and Tempoffset for any of them.
        Cats(0, 9) = "Temperature"
        ' Temperature difference here, and Temperature interval under Heat and Mass Transfer and
        ' Thermodynamics, hold the same four scales. Their rows are converted by the SC ratio
        ' alone, without Tempoffset, because a span of degrees has no zero point to shift.
        Cats(0, 10) = "Temperature difference"

        Cats(1, 0) = "Capacitance"
        Cats(1, 1) = "Charge"
        Cats(1, 2) = "Conductance"
        Cats(1, 3) = "Current"
        Cats(1, 4) = "Energy"
        Cats(1, 5) = "Power"
        Cats(1, 6) = "Resistance"
        Cats(1, 7) = "Resistivity"
        Cats(1, 8) = "Voltage"
        ' Indexes 9 to 11 are written as empty strings. Electricity therefore has nine named
        ' categories, 0 to 8, matching the U(1, 0, …) through U(1, 8, …) blocks filled below.
        Cats(1, 9) = ""
        Cats(1, 10) = ""
        Cats(1, 11) = ""

        Cats(2, 0) = "CO2 concentration"
        Cats(2, 1) = "CO2 emission factor"
        Cats(2, 2) = "CO2 emission rate"
        Cats(2, 3) = "Energy"
        Cats(2, 4) = "Energy per mass"
        Cats(2, 5) = "Energy per volume"
        Cats(2, 6) = "Pollutant mass concentration"
        ' Environment pressure is the one pressure list written out with literal factors. General
        ' pressure, Fluid Mechanics pressure and stress, Mechanics pressure and stress, Oil & Gas
        ' pressure and Thermodynamics pressure all copy U(2, 7, …) by index. Reordering these
        ' units changes what all seven show.
        Cats(2, 7) = "Pressure"
        Cats(2, 8) = "UV irradiance"
        Cats(2, 9) = "VOC lifetime"

        Cats(3, 0) = "Area"
        ' General density, U(3, 1, …), is the source list. Fluid Mechanics density, Heat and Mass
        ' Transfer concentration and density, Mechanics density and Thermodynamics density all
        ' take its eleven rows by index.
        Cats(3, 1) = "Density"
        ' General energy and General power do not hold their own factors. U(3, 2, …) and U(3, 6,
        ' …) are copied from the Electricity energy and power lists further down.
        Cats(3, 2) = "Energy"
        Cats(3, 3) = "Fuel consumption"
        Cats(3, 4) = "Length"
        Cats(3, 5) = "Mass"
        Cats(3, 6) = "Power"
        Cats(3, 7) = "Pressure"
        Cats(3, 8) = "Speed"
        Cats(3, 9) = "Temperature"
        Cats(3, 10) = "Time"
        Cats(3, 11) = "Volume"

        Cats(4, 0) = "Density"
        Cats(4, 1) = "Dynamic viscosity"
        Cats(4, 2) = "Energy"
        Cats(4, 3) = "Kinematic viscosity"
        Cats(4, 4) = "Mass flow rate"
        Cats(4, 5) = "Power"
        Cats(4, 6) = "Pressure"
        Cats(4, 7) = "Speed"
        Cats(4, 8) = "Stress"
        Cats(4, 9) = "Volume flow rate"

        Cats(5, 0) = "Concentration"
        Cats(5, 1) = "Conductivity"
        Cats(5, 2) = "Density"
        Cats(5, 3) = "Diffusivity"
        Cats(5, 4) = "Dynamic viscosity"
        Cats(5, 5) = "Heat flux"
        Cats(5, 6) = "Heat transfer coefficient"
        Cats(5, 7) = "Mass flux"
        Cats(5, 8) = "Moisture content"
        Cats(5, 9) = "Power"
        Cats(5, 10) = "Specific energy"
        Cats(5, 11) = "Temperature"
        Cats(5, 12) = "Temperature interval"

        Cats(6, 0) = "Cooling load"
        ' Degrees-time holds temperature multiplied by time. Its factors combine the 1.8 degree
        ' ratio with time ratios and no zero-point offset, so it uses plain SC ratios like any
        ' other category.
        Cats(6, 1) = "Degrees-time"
        Cats(6, 2) = "Energy"
        Cats(6, 3) = "Energy per mass"
        Cats(6, 4) = "Energy per volume"
        Cats(6, 5) = "Heating load"
        Cats(6, 6) = "Humidity ratio"
        Cats(6, 7) = "Mass flow rate"
        ' R-value and U-value, at index 10, are reciprocal quantities. Their factors are paired as
        ' reciprocals, unit for unit, in the U rows below.
        Cats(6, 8) = "R-value"
        Cats(6, 9) = "Temperature"
        Cats(6, 10) = "U-value"
        Cats(6, 11) = "Volume flow rate"

        Cats(7, 0) = "Illuminance"
        Cats(7, 1) = "Irradiance"
        Cats(7, 2) = "Luminance"
        Cats(7, 3) = "Luminous flux"
        Cats(7, 4) = "Luminous intensity"

        Cats(8, 0) = "Inductance"
        Cats(8, 1) = "Magnetic field strength"
        Cats(8, 2) = "Magnetic flux"
        Cats(8, 3) = "Magnetic flux density"
        Cats(8, 4) = "Magnetomotive force"

        Cats(9, 0) = "Angle"
        Cats(9, 1) = "Binary data"
        Cats(9, 2) = "Bit rate"
        Cats(9, 3) = "Decimal Prefix"
        Cats(9, 4) = "Solid angle"

        Cats(10, 0) = "Acceleration"
        Cats(10, 1) = "Angular acceleration"
        Cats(10, 2) = "Angular velocity"
        Cats(10, 3) = "Density"
        Cats(10, 4) = "Energy"
        Cats(10, 5) = "Force"
        Cats(10, 6) = "Mass"
        Cats(10, 7) = "Moment of inertia"
        Cats(10, 8) = "Power"
        Cats(10, 9) = "Pressure"
        Cats(10, 10) = "Speed"
        Cats(10, 11) = "Stress"
        Cats(10, 12) = "Torque"

        Cats(11, 0) = "Drilling rate"
        Cats(11, 1) = "Energy"
        Cats(11, 2) = "Gravity"
        Cats(11, 3) = "Gas production rate"
        Cats(11, 4) = "Liquid production rate"
        Cats(11, 5) = "Pressure"
        Cats(11, 6) = "Temperature"
        Cats(11, 7) = "Volume flow rate"
        Cats(11, 8) = "Volume ratio"

        Cats(12, 0) = "Absorbed dose"
        Cats(12, 1) = "Activity"
        Cats(12, 2) = "Equivalent dose"
        Cats(12, 3) = "Exposure"

        Cats(13, 0) = "Density"
        Cats(13, 1) = "Energy"
        Cats(13, 2) = "Mass flow rate"
        Cats(13, 3) = "Power"
        Cats(13, 4) = "Pressure"
        Cats(13, 5) = "Specific energy"
        Cats(13, 6) = "Specific entropy"
        Cats(13, 7) = "Specific heat"
        Cats(13, 8) = "Specific volume"
        Cats(13, 9) = "Temperature"
        Cats(13, 10) = "Temperature interval"
        ' Volume flow rate closes the Thermodynamics list at category 11. Thermodynamics has
        ' twelve categories, and Heat and Mass Transfer and Mechanics each have thirteen, the most
        ' of any subject.
        Cats(13, 11) = "Volume flow rate"


        ' Within a category every SC is stated against one base unit, the entry whose SC is
        ' exactly 1. SC is how many of this unit make one base unit. Here the base is kg/m³, so
        ' g/cm³ holds 0.001 because 1 kg/m³ = 0.001 g/cm³. Going from unit a to unit b in the same
        ' category multiplies by SC(b) / SC(a). For example, 2 g/cm³ is 2 × 1 / 0.001 = 2000
        ' kg/m³.
        U(0, 0, 0).SF = "g/cm" & Chr(179) : U(0, 0, 0).LF = "gram/cubic centimeter" : U(0, 0, 0).SC = 0.001
        ' Chr maps codes 128–255 through the system's ANSI code page. Under Windows-1252, 179 is
        ' superscript three, 178 superscript two, 176 the degree sign, 181 the micro sign, 197 Å
        ' and 246 ö. Some HVAC rows type ° and ² as literal characters instead, which do not pass
        ' through that page.
        U(0, 0, 1).SF = "g/dm" & Chr(179) : U(0, 0, 1).LF = "gram/cubic decimeter" : U(0, 0, 1).SC = 1.0000000000001
        ' A gram per cubic decimetre and a gram per litre are both exactly one kilogram per cubic
        ' metre. Their factor is 1.0000000000001, so 3 g/l to kg/m³ is 3 × 1 / 1.0000000000001,
        ' which differs from 3 only in the thirteenth decimal place.
        U(0, 0, 2).SF = "g/l" : U(0, 0, 2).LF = "gram/liter" : U(0, 0, 2).SC = 1.0000000000001
        ' 1 kg is 1000 g, so 1 kg/m³ = 1000 g/m³. Converting 5 g/m³ to g/cm³ gives 5 × 0.001 /
        ' 1000 = 0.000005 g/cm³.
        U(0, 0, 3).SF = "g/m" & Chr(179) : U(0, 0, 3).LF = "gram/cubic meter" : U(0, 0, 3).SC = 1000
        U(0, 0, 4).SF = "kg/dm" & Chr(179) : U(0, 0, 4).LF = "kilogram/cubic decimeter" : U(0, 0, 4).SC = 0.001
        U(0, 0, 5).SF = "kg/l" : U(0, 0, 5).LF = "kilogram/liter" : U(0, 0, 5).SC = 0.001
        U(0, 0, 6).SF = "kg/m" & Chr(179) : U(0, 0, 6).LF = "kilogram/cubic meter" : U(0, 0, 6).SC = 1
        ' 1 kg/m³ is 0.0624 lb/ft³. Going the other way, 62.43 lb/ft³ × 1 / 0.06243 ≈ 1000 kg/m³.
        U(0, 0, 7).SF = "lb/ft" & Chr(179) : U(0, 0, 7).LF = "pound/cubic foot" : U(0, 0, 7).SC = 0.06242797372531442
        U(0, 0, 8).SF = "lb/in" & Chr(179) : U(0, 0, 8).LF = "pound/cubic inch" : U(0, 0, 8).SC = 3.612729960955695E-05
        U(0, 0, 9).SF = "tonne/m" & Chr(179) : U(0, 0, 9).LF = "tonne/cubic meter" : U(0, 0, 9).SC = 0.001
        ' The ton here is the 2000-pound short ton and a cubic yard is 0.7646 m³. 1 kg/m³ is
        ' therefore 0.7646 / 907.18 = 0.000843 ton/yd³, and 1 ton/yd³ converts back to 1 /
        ' 0.000843 ≈ 1186.6 kg/m³.
        U(0, 0, 10).SF = "ton/yd" & Chr(179) : U(0, 0, 10).LF = "ton/cubic yard" : U(0, 0, 10).SC = 0.0008427776452917446

        ' Base kg/s. Time factors multiply with mass factors, so g/h is 1000 g × 3600 s =
        ' 3,600,000 per kg/s. Fluid Mechanics, HVAC and Thermodynamics mass flow rate copy these
        ' twelve rows later in this routine, so an edit here carries into them.
        U(0, 1, 0).SF = "g/h" : U(0, 1, 0).LF = "gram/hour" : U(0, 1, 0).SC = 3600000
        U(0, 1, 1).SF = "g/s" : U(0, 1, 1).LF = "gram/second" : U(0, 1, 1).SC = 1000
        U(0, 1, 2).SF = "kg/d" : U(0, 1, 2).LF = "kilogram/day" : U(0, 1, 2).SC = 86400
        U(0, 1, 3).SF = "kg/h" : U(0, 1, 3).LF = "kilogram/hour" : U(0, 1, 3).SC = 3600
        U(0, 1, 4).SF = "kg/min" : U(0, 1, 4).LF = "kilogram/minute" : U(0, 1, 4).SC = 60
        U(0, 1, 5).SF = "kg/s" : U(0, 1, 5).LF = "kilogram/second" : U(0, 1, 5).SC = 1
        ' 1 kg/s is 2.2046 lb/s, and an hour is 3600 s, so 2.2046 × 3600 = 7936.64 lb/h.
        U(0, 1, 6).SF = "lb/h" : U(0, 1, 6).LF = "pound/hour" : U(0, 1, 6).SC = 7936.640213844835
        U(0, 1, 7).SF = "lb/s" : U(0, 1, 7).LF = "pound/second" : U(0, 1, 7).SC = 2.204622281623565
        ' The ounce rows follow the same pattern: 35.274 oz/s × 3600 = 126,986.2 oz/h.
        U(0, 1, 8).SF = "oz/h" : U(0, 1, 8).LF = "ounce/hour" : U(0, 1, 8).SC = 126986.24342151736
        U(0, 1, 9).SF = "oz/s" : U(0, 1, 9).LF = "ounce/second" : U(0, 1, 9).SC = 35.27395650597704
        U(0, 1, 10).SF = "tonne/h" : U(0, 1, 10).LF = "tonne/hour" : U(0, 1, 10).SC = 3.6
        ' The t/h row uses the 2000-pound ton of 907.18 kg, not the metric tonne of the row above.
        ' 1 kg/s = 3600 / 907.18 = 3.968 t/h, against 3.6 tonne/h.
        U(0, 1, 11).SF = "t/h" : U(0, 1, 11).LF = "ton/hour" : U(0, 1, 11).SC = 3.9683201069224174

        ' Base mol/kg. 1 mol/kg = 1000 mmol/kg = 0.001 mol/g.
        U(0, 2, 0).SF = "kmol/kg" : U(0, 2, 0).LF = "kilomole/kilogram" : U(0, 2, 0).SC = 0.001
        U(0, 2, 1).SF = "kmol/tonne" : U(0, 2, 1).LF = "kilomole/tonne (metric, 1000 kg)" : U(0, 2, 1).SC = 1.0000000000001
        U(0, 2, 2).SF = "lbmol/lb" : U(0, 2, 2).LF = "lb-mole/pound" : U(0, 2, 2).SC = 0.001
        ' A short ton is 907.18 kg and a lb-mole is 453.59 mol. 1 mol/kg is 907.18 mol per ton,
        ' which is 907.18 / 453.59 = 2 lbmol/ton.
        U(0, 2, 3).SF = "lbmol/ton" : U(0, 2, 3).LF = "lb-mole/ton (Short, 2000 pounds)" : U(0, 2, 3).SC = 2
        U(0, 2, 4).SF = "mol/g" : U(0, 2, 4).LF = "mole/gram" : U(0, 2, 4).SC = 0.001
        U(0, 2, 5).SF = "mol/kg" : U(0, 2, 5).LF = "mole/kilogram" : U(0, 2, 5).SC = 1
        U(0, 2, 6).SF = "mol/tonne" : U(0, 2, 6).LF = "mole/tonne (metric, 1000 kg)" : U(0, 2, 6).SC = 1000
        U(0, 2, 7).SF = "mmol/g" : U(0, 2, 7).LF = "millimole/gram" : U(0, 2, 7).SC = 1.0000000000001
        U(0, 2, 8).SF = "mmol/kg" : U(0, 2, 8).LF = "millimole/kilogram" : U(0, 2, 8).SC = 1000
        ' 1 mol/kg = 1 mmol/g = 1000 µmol/g, so micromole per gram and millimole per kilogram
        ' share the factor 1000.
        U(0, 2, 9).SF = Chr(181) & "mol/g" : U(0, 2, 9).LF = "micromole/gram" : U(0, 2, 9).SC = 1000
        U(0, 2, 10).SF = Chr(181) & "mol/kg" : U(0, 2, 10).LF = "micromole/kilogram" : U(0, 2, 10).SC = 1000000
        ' Base mol/m³. A litre is 0.001 m³, so 1 mol/m³ = 0.001 mol/l = 1 mmol/l.
        U(0, 3, 0).SF = "kmol/l" : U(0, 3, 0).LF = "kilomole/liter" : U(0, 3, 0).SC = 0.000001
        U(0, 3, 1).SF = "kmol/m" & Chr(179) : U(0, 3, 1).LF = "kilomole/cubic meter" : U(0, 3, 1).SC = 0.001
        ' A cubic foot is 0.0283168 m³ and a lb-mole is 453.59 mol. 1 mol/m³ is 0.0283168 / 453.59
        ' = 6.243 × 10^-5 lbmol/ft³. The cubic inch row divides that by a further 1728.
        U(0, 3, 2).SF = "lbmol/ft" & Chr(179) : U(0, 3, 2).LF = "lb-mole/cubic foot" : U(0, 3, 2).SC = 6.242796396059546E-05
        U(0, 3, 3).SF = "lbmol/in" & Chr(179) : U(0, 3, 3).LF = "lb-mole/cubic inch" : U(0, 3, 3).SC = 3.612729395867793E-08
        U(0, 3, 4).SF = "mol/dm" & Chr(179) : U(0, 3, 4).LF = "mole/cubic decimeter" : U(0, 3, 4).SC = 0.001
        U(0, 3, 5).SF = "mol/m" & Chr(179) : U(0, 3, 5).LF = "mole/cubic meter" : U(0, 3, 5).SC = 1
        U(0, 3, 6).SF = "mmol/m" & Chr(179) : U(0, 3, 6).LF = "millimole/cubic meter" : U(0, 3, 6).SC = 1000
        U(0, 3, 7).SF = Chr(181) & "mol/m" & Chr(179) : U(0, 3, 7).LF = "micromole/cubic meter" : U(0, 3, 7).SC = 1000000
        U(0, 3, 8).SF = "mol/l" : U(0, 3, 8).LF = "mole/liter" : U(0, 3, 8).SC = 0.001
        U(0, 3, 9).SF = "mmol/l" : U(0, 3, 9).LF = "millimole/liter" : U(0, 3, 9).SC = 1.0000000000001
        U(0, 3, 10).SF = Chr(181) & "mol/l" : U(0, 3, 10).LF = "micromole/liter" : U(0, 3, 10).SC = 1000
        ' A litre is 0.001 m³, so 1 mol/m³ = 1 mmol/l. Each smaller prefix multiplies by 1000,
        ' giving 1000 µmol/l and 10^6 nmol/l.
        U(0, 3, 11).SF = "nmol/l" : U(0, 3, 11).LF = "nanomole/liter" : U(0, 3, 11).SC = 1000000
        ' Base J/mol; kJ/kmol is the same size as J/mol. cal/mol is 1/4.184 = 0.239.
        U(0, 4, 0).SF = "Btu/lbmol" : U(0, 4, 0).LF = "British Thermal Unit/lb-mole" : U(0, 4, 0).SC = 0.4299226423640063
        U(0, 4, 1).SF = "cal/mol" : U(0, 4, 1).LF = "calorie/mole" : U(0, 4, 1).SC = 0.2390057361376673
        U(0, 4, 2).SF = "J/kmol" : U(0, 4, 2).LF = "Joule/kilomole" : U(0, 4, 2).SC = 1000
        U(0, 4, 3).SF = "J/mol" : U(0, 4, 3).LF = "Joule/mole" : U(0, 4, 3).SC = 1
        U(0, 4, 4).SF = "kcal/kmol" : U(0, 4, 4).LF = "kilocalorie/kilomole" : U(0, 4, 4).SC = 0.2390057361376673
        ' The kilocalorie rows are the calorie ones divided by 1000: 0.239 / 1000 = 0.000239
        ' kcal/mol.
        U(0, 4, 5).SF = "kcal/mol" : U(0, 4, 5).LF = "kilocalorie/mole" : U(0, 4, 5).SC = 0.0002390057361376673
        U(0, 4, 6).SF = "kJ/kmol" : U(0, 4, 6).LF = "kilojoule/kilomole" : U(0, 4, 6).SC = 1.0000000000001
        U(0, 4, 7).SF = "kJ/mol" : U(0, 4, 7).LF = "kilojoule/mole" : U(0, 4, 7).SC = 0.001
        ' Base J/mol-K. 1 J/mol-K = 0.239 cal/mol-K = 0.001 kJ/mol-K.
        U(0, 5, 0).SF = "Btu/lbmol-" & Chr(176) & "R" : U(0, 5, 0).LF = "British Thermal Unit/lb-mole-degree Rankine" : U(0, 5, 0).SC = 0.23884591242444794
        U(0, 5, 1).SF = "cal/mol-K" : U(0, 5, 1).LF = "calorie/mole-Kelvin" : U(0, 5, 1).SC = 0.2390057361376673
        U(0, 5, 2).SF = "J/kmol-K" : U(0, 5, 2).LF = "Joule/kilomole-Kelvin" : U(0, 5, 2).SC = 1000
        U(0, 5, 3).SF = "J/mol-K" : U(0, 5, 3).LF = "Joule/mole-Kelvin" : U(0, 5, 3).SC = 1
        U(0, 5, 4).SF = "kcal/kmol-K" : U(0, 5, 4).LF = "kilocalorie/kilomole-Kelvin" : U(0, 5, 4).SC = 0.2390057361376673
        U(0, 5, 5).SF = "kcal/mol-K" : U(0, 5, 5).LF = "kilocalorie/mole-Kelvin" : U(0, 5, 5).SC = 0.0002390057361376673
        U(0, 5, 6).SF = "kJ/kmol-K" : U(0, 5, 6).LF = "kilojoule/kilomole-Kelvin" : U(0, 5, 6).SC = 1.0000000000001
        U(0, 5, 7).SF = "kJ/mol-K" : U(0, 5, 7).LF = "kilojoule/mole-Kelvin" : U(0, 5, 7).SC = 0.001
        ' Base mol/s-m². Per-hour rows multiply by 3600, so kmol/h-m² is 0.001 × 3600 = 3.6.
        U(0, 6, 0).SF = "kmol/s-m" & Chr(178) : U(0, 6, 0).LF = "kilomole/second square meter" : U(0, 6, 0).SC = 0.001
        U(0, 6, 1).SF = "kmol/h-m" & Chr(178) : U(0, 6, 1).LF = "kilomole/hour square meter" : U(0, 6, 1).SC = 3.6
        ' 1 mol/s-m² × 0.092903 m²/ft² / 453.59 mol/lbmol = 0.0002048 lbmol/s-ft². The next row
        ' multiplies by 3600 to get 0.7373 per hour.
        U(0, 6, 2).SF = "lbmol/s-ft" & Chr(178) : U(0, 6, 2).LF = "lb-mole/second square foot" : U(0, 6, 2).SC = 0.0002048161300762535
        U(0, 6, 3).SF = "lbmol/h-ft" & Chr(178) : U(0, 6, 3).LF = "lb-mole/hour square foot" : U(0, 6, 3).SC = 0.7373380682745126
        U(0, 6, 4).SF = "mol/s-m" & Chr(178) : U(0, 6, 4).LF = "mole/second square meter" : U(0, 6, 4).SC = 1
        U(0, 6, 5).SF = "mol/min-m" & Chr(178) : U(0, 6, 5).LF = "mole/minute square meter" : U(0, 6, 5).SC = 60
        U(0, 6, 6).SF = "mol/h-m" & Chr(178) : U(0, 6, 6).LF = "mole/hour square meter" : U(0, 6, 6).SC = 3600
        U(0, 6, 7).SF = "mol/d-m" & Chr(178) : U(0, 6, 7).LF = "mole/day square meter" : U(0, 6, 7).SC = 86400
        U(0, 6, 8).SF = "mmol/s-m" & Chr(178) : U(0, 6, 8).LF = "millimole/second square meter" : U(0, 6, 8).SC = 1000
        U(0, 6, 9).SF = Chr(181) & "mol/s-m" & Chr(178) : U(0, 6, 9).LF = "micromole/second square meter" : U(0, 6, 9).SC = 1000000
        ' Base mol/s, with the same time scaling as molar flux: kmol/h = 0.001 × 3600 = 3.6.
        U(0, 7, 0).SF = "kmol/s" : U(0, 7, 0).LF = "kilomole/second" : U(0, 7, 0).SC = 0.001
        U(0, 7, 1).SF = "kmol/h" : U(0, 7, 1).LF = "kilomole/hour" : U(0, 7, 1).SC = 3.6
        ' 1 mol/s is 1 / 453.59 = 0.0022046 lbmol/s. Per hour it is × 3600 = 7.9366 lbmol/h.
        U(0, 7, 2).SF = "lbmol/s" : U(0, 7, 2).LF = "lb-mole/second" : U(0, 7, 2).SC = 0.0022046224760379584
        U(0, 7, 3).SF = "lbmol/h" : U(0, 7, 3).LF = "lb-mole/hour" : U(0, 7, 3).SC = 7.93664091373665
        U(0, 7, 4).SF = "mol/s" : U(0, 7, 4).LF = "mole/second" : U(0, 7, 4).SC = 1
        U(0, 7, 5).SF = "mol/min" : U(0, 7, 5).LF = "mole/minute" : U(0, 7, 5).SC = 60
        U(0, 7, 6).SF = "mol/h" : U(0, 7, 6).LF = "mole/hour" : U(0, 7, 6).SC = 3600
        U(0, 7, 7).SF = "mol/d" : U(0, 7, 7).LF = "mole/day" : U(0, 7, 7).SC = 86400
        U(0, 7, 8).SF = "mmol/s" : U(0, 7, 8).LF = "millimole/second" : U(0, 7, 8).SC = 1000
        U(0, 7, 9).SF = Chr(181) & "mol/s" : U(0, 7, 9).LF = "micromole/second" : U(0, 7, 9).SC = 1000000
        ' Base m³/mol. 1 m³/mol = 1000 l/mol = 1000 m³/kmol = 1,000,000 l/kmol.
        U(0, 8, 0).SF = "dm" & Chr(179) & "/mol" : U(0, 8, 0).LF = "cubic decimeter/mole" : U(0, 8, 0).SC = 1000
        ' 1 m³/mol is 35.3147 ft³ per mol, or 35.3147 × 453.59 = 16,018.5 ft³/lbmol. The cubic
        ' inch row is 61,023.7 × 453.59 ≈ 27,679,904.
        U(0, 8, 1).SF = "ft" & Chr(179) & "/lbmol" : U(0, 8, 1).LF = "cubic foot/lb-mole" : U(0, 8, 1).SC = 16018.462505539988
        U(0, 8, 2).SF = "in" & Chr(179) & "/lbmol" : U(0, 8, 2).LF = "cubic inch/lb-mole" : U(0, 8, 2).SC = 27679903.209573098
        U(0, 8, 3).SF = "l/kmol" : U(0, 8, 3).LF = "liter/kilomole" : U(0, 8, 3).SC = 1000000
        U(0, 8, 4).SF = "l/mol" : U(0, 8, 4).LF = "liter/mole" : U(0, 8, 4).SC = 1000
        ' 1 m³/mol is 1000 l per 1000 mmol, which is one litre per millimole. The factor sits one
        ' part in 10^13 under 1 rather than at exactly 1.
        U(0, 8, 5).SF = "l/mmol" : U(0, 8, 5).LF = "liter/millimole" : U(0, 8, 5).SC = 0.9999999999999001
        ' Per nanomole is 10^6 times per millimole of the same volume, so the factor is 1 / 10^6.
        U(0, 8, 6).SF = "l/nmol" : U(0, 8, 6).LF = "liter/nanomole" : U(0, 8, 6).SC = 0.000001
        U(0, 8, 7).SF = "l/" & Chr(181) & "mol" : U(0, 8, 7).LF = "liter/micromole" : U(0, 8, 7).SC = 0.001
        U(0, 8, 8).SF = "m" & Chr(179) & "/kmol" : U(0, 8, 8).LF = "cubic meter/kilomole" : U(0, 8, 8).SC = 1000
        U(0, 8, 9).SF = "m" & Chr(179) & "/mol" : U(0, 8, 9).LF = "cubic meter/mole" : U(0, 8, 9).SC = 1
        U(0, 8, 10).SF = "m" & Chr(179) & "/mmol" : U(0, 8, 10).LF = "cubic meter/millimole" : U(0, 8, 10).SC = 0.001
        U(0, 8, 11).SF = "m" & Chr(179) & "/" & Chr(181) & "mol" : U(0, 8, 11).LF = "cubic meter/micromole" : U(0, 8, 11).SC = 0.000001
        ' For absolute temperature, SC records only the degree size: 1 for °C and K, 1.8 for °F
        ' and °R. A ratio of these cannot carry the zero-point shift between scales; Tempoffset
        ' holds that shift. Keep the order °C, °F, K, °R in step with the rows and columns of
        ' Tempscale and Tempoffset.
        U(0, 9, 0).SF = Chr(176) & "C" : U(0, 9, 0).LF = "degree Celsius" : U(0, 9, 0).SC = 1
        U(0, 9, 1).SF = Chr(176) & "F" : U(0, 9, 1).LF = "degree Fahrenheit" : U(0, 9, 1).SC = 1.8
        ' In the absolute temperature lists the exact 1 sits at °C, index 0, and K carries
        ' 1.0000000000001. In Chemistry's temperature difference list below, the exact 1 is at K
        ' instead.
        U(0, 9, 2).SF = "K" : U(0, 9, 2).LF = "Kelvin" : U(0, 9, 2).SC = 1.0000000000001
        U(0, 9, 3).SF = Chr(176) & "R" : U(0, 9, 3).LF = "degree Rankine" : U(0, 9, 3).SC = 1.8
        ' A temperature difference has no zero-point shift, so the plain ratio is enough. A 10 °C
        ' interval is 10 × 1.8 / 1 = 18 °F, and a kelvin interval equals a Celsius one.
        U(0, 10, 0).SF = Chr(176) & "C" : U(0, 10, 0).LF = "degree Celsius" : U(0, 10, 0).SC = 1.0000000000001
        U(0, 10, 1).SF = Chr(176) & "F" : U(0, 10, 1).LF = "degree Fahrenheit" : U(0, 10, 1).SC = 1.8
        ' In a difference category the kelvin and Celsius entries are the same size. A 25 K
        ' interval to °C gives 25 × 1.0000000000001 / 1, which is 25 to display precision.
        U(0, 10, 2).SF = "K" : U(0, 10, 2).LF = "Kelvin" : U(0, 10, 2).SC = 1
        U(0, 10, 3).SF = Chr(176) & "R" : U(0, 10, 3).LF = "degree Rankine" : U(0, 10, 3).SC = 1.8

        ' Base Farad. 1 F = 10^12 pF, and an abfarad is 10^9 F, so 1 F is 10^-9 abF.
        U(1, 0, 0).SF = "aF" : U(1, 0, 0).LF = "abfarad" : U(1, 0, 0).SC = 0.000000001
        U(1, 0, 1).SF = "Fd" : U(1, 0, 1).LF = "Farad" : U(1, 0, 1).SC = 1
        U(1, 0, 2).SF = Chr(181) & "F" : U(1, 0, 2).LF = "microfarad" : U(1, 0, 2).SC = 1000000
        U(1, 0, 3).SF = "mF" : U(1, 0, 3).LF = "millifarad" : U(1, 0, 3).SC = 1000
        U(1, 0, 4).SF = "nF" : U(1, 0, 4).LF = "nanofarad" : U(1, 0, 4).SC = 1000000000
        U(1, 0, 5).SF = "pF" : U(1, 0, 5).LF = "picofarad" : U(1, 0, 5).SC = 1000000000000
        ' The statfarad factor is 1 / (1.11265 × 10^-12) = 8.98755 × 10^11. The same number is
        ' used for the statmho.
        U(1, 0, 6).SF = "sF" : U(1, 0, 6).LF = "statfarad" : U(1, 0, 6).SC = 898755224015
        ' Base Coulomb. An ampere-hour is 3600 C, so 1 C = 1/3600 = 0.000278 A-h.
        U(1, 1, 0).SF = "acb" : U(1, 1, 0).LF = "abcoulomb" : U(1, 1, 0).SC = 0.1
        U(1, 1, 1).SF = "A-h" : U(1, 1, 1).LF = "Ampere-hour" : U(1, 1, 1).SC = 0.0002777777777777778
        U(1, 1, 2).SF = "Cb" : U(1, 1, 2).LF = "Coulomb" : U(1, 1, 2).SC = 1
        ' An elementary charge is 1.602 × 10^-19 C, so one coulomb is 1 / 1.602e-19 = 6.2415 ×
        ' 10^18 of them. The electron-volt row in the energy list reuses that number.
        U(1, 1, 3).SF = "e" : U(1, 1, 3).LF = "Elementary charge" : U(1, 1, 3).SC = 6.241509074460763E+18
        ' The electrostatic unit and the statcoulomb rows hold the identical factor, 2.998 × 10^9,
        ' so converting between them returns the input.
        U(1, 1, 4).SF = "esu" : U(1, 1, 4).LF = "electrostatic unit" : U(1, 1, 4).SC = 2997924536.8431435
        ' A faraday is 96,485 C, so 1 C = 1 / 96,485 = 1.0364 × 10^-5 Fdy. Faraday per second in
        ' the current list uses the same number.
        U(1, 1, 5).SF = "Fdy" : U(1, 1, 5).LF = "Faraday" : U(1, 1, 5).SC = 1.0364268810163286E-05
        U(1, 1, 6).SF = "kCb" : U(1, 1, 6).LF = "kilocoulomb" : U(1, 1, 6).SC = 0.001
        U(1, 1, 7).SF = "MCb" : U(1, 1, 7).LF = "megacoulomb" : U(1, 1, 7).SC = 0.000001
        U(1, 1, 8).SF = "mCb" : U(1, 1, 8).LF = "millicoulomb" : U(1, 1, 8).SC = 1000
        U(1, 1, 9).SF = "scb" : U(1, 1, 9).LF = "statcoulomb" : U(1, 1, 9).SC = 2997924536.8431435
        ' Base Siemens; the mho is the same size.
        U(1, 2, 0).SF = "abmho" : U(1, 2, 0).LF = "abmho" : U(1, 2, 0).SC = 0.000000001
        ' A mho is the same size as a siemens. Its factor carries 1e-14 above 1, not 1e-13 as on
        ' most such rows.
        U(1, 2, 1).SF = "mho" : U(1, 2, 1).LF = "mho" : U(1, 2, 1).SC = 1.00000000000001
        U(1, 2, 2).SF = Chr(181) & "S" : U(1, 2, 2).LF = "microsiemens" : U(1, 2, 2).SC = 1000000
        U(1, 2, 3).SF = "mS" : U(1, 2, 3).LF = "millisiemens" : U(1, 2, 3).SC = 1000
        U(1, 2, 4).SF = "S" : U(1, 2, 4).LF = "Siemens" : U(1, 2, 4).SC = 1
        U(1, 2, 5).SF = "statmho" : U(1, 2, 5).LF = "statmho" : U(1, 2, 5).SC = 898755224014.7396
        ' Base Ampere. An abampere is 10 A, so 1 A = 0.1 abA.
        U(1, 3, 0).SF = "A" : U(1, 3, 0).LF = "Ampere" : U(1, 3, 0).SC = 1
        U(1, 3, 1).SF = "abA" : U(1, 3, 1).LF = "abampere" : U(1, 3, 1).SC = 0.1
        U(1, 3, 2).SF = "Fdy/s" : U(1, 3, 2).LF = "Faraday/second" : U(1, 3, 2).SC = 1.0364268810163286E-05
        ' The Gilbert factor 1.2566 = 4π / 10 is the same number used for the Gilbert under
        ' Magnetism's magnetomotive force.
        U(1, 3, 3).SF = "Gil" : U(1, 3, 3).LF = "Gilbert" : U(1, 3, 3).SC = 1.256637085848545
        U(1, 3, 4).SF = "kA" : U(1, 3, 4).LF = "kiloampere" : U(1, 3, 4).SC = 0.001
        U(1, 3, 5).SF = "MA" : U(1, 3, 5).LF = "megaampere" : U(1, 3, 5).SC = 0.000001
        U(1, 3, 6).SF = Chr(181) & "A" : U(1, 3, 6).LF = "microampere" : U(1, 3, 6).SC = 1000000
        U(1, 3, 7).SF = "mA" : U(1, 3, 7).LF = "milliampere" : U(1, 3, 7).SC = 1000
        U(1, 3, 8).SF = "stA" : U(1, 3, 8).LF = "statampere" : U(1, 3, 8).SC = 2997924536.8431435
        ' Base Joule. A kWh is 3,600,000 J, giving 1 / 3,600,000 = 2.78 × 10^-7, and cal uses
        ' 4.184 J. General, Fluid Mechanics, Mechanics and Thermodynamics copy this list by index,
        ' so inserting a row here renumbers theirs too.
        U(1, 4, 0).SF = "Btu (It)" : U(1, 4, 0).LF = "British thermal unit (international)" : U(1, 4, 0).SC = 0.0009478171203133172
        U(1, 4, 1).SF = "cal (thermochemical)" : U(1, 4, 1).LF = "calorie" : U(1, 4, 1).SC = 0.2390057361376673
        U(1, 4, 2).SF = "erg" : U(1, 4, 2).LF = "erg (dyne-centimeter)" : U(1, 4, 2).SC = 10000000
        U(1, 4, 3).SF = "eV" : U(1, 4, 3).LF = "electron-Volt" : U(1, 4, 3).SC = 6.241509074460763E+18
        U(1, 4, 4).SF = "ft-lbf" : U(1, 4, 4).LF = "foot-pound force" : U(1, 4, 4).SC = 0.7375621211696556
        U(1, 4, 5).SF = "hp-h" : U(1, 4, 5).LF = "horsepower-hour" : U(1, 4, 5).SC = 3.71508847E-07
        U(1, 4, 6).SF = "J" : U(1, 4, 6).LF = "Joule" : U(1, 4, 6).SC = 1
        U(1, 4, 7).SF = "kcal (thermochemical)" : U(1, 4, 7).LF = "kilocalorie" : U(1, 4, 7).SC = 0.0002390057361376673
        U(1, 4, 8).SF = "kJ" : U(1, 4, 8).LF = "kilojoule" : U(1, 4, 8).SC = 0.001
        U(1, 4, 9).SF = "kWh" : U(1, 4, 9).LF = "kilowatt-hour" : U(1, 4, 9).SC = 2.7777777777777776E-07
        U(1, 4, 10).SF = "quad" : U(1, 4, 10).LF = "quadrillion British thermal unit (It)" : U(1, 4, 10).SC = 9.478169879134378E-19
        U(1, 4, 11).SF = "W-h" : U(1, 4, 11).LF = "Watt-hour" : U(1, 4, 11).SC = 0.0002777777777777778
        ' Base Watt. Btu/h is 3600 × 0.000947817 = 3.412. The list is copied by index into
        ' General, Fluid Mechanics, Heat and Mass Transfer, Mechanics and Thermodynamics.
        U(1, 5, 0).SF = "Btu/h" : U(1, 5, 0).LF = "British thermal unit (It)/hour" : U(1, 5, 0).SC = 3.4121416331279417
        U(1, 5, 1).SF = "Btu/min" : U(1, 5, 1).LF = "British thermal unit (It)/minute" : U(1, 5, 1).SC = 0.05686902721879903
        U(1, 5, 2).SF = "Btu/s" : U(1, 5, 2).LF = "British thermal unit (It)/second" : U(1, 5, 2).SC = 0.0009478171203133172
        U(1, 5, 3).SF = "erg/s" : U(1, 5, 3).LF = "erg/second" : U(1, 5, 3).SC = 10000000
        U(1, 5, 4).SF = "ft-lbf/s" : U(1, 5, 4).LF = "foot-pound force/second" : U(1, 5, 4).SC = 0.7375621211696556
        ' 1 W is 1 / 746 = 0.0013405 electric horsepower. The next two rows use 745.7 W and 735.5
        ' W, giving 0.001341 and 0.0013596.
        U(1, 5, 5).SF = "hp (e)" : U(1, 5, 5).LF = "horsepower (electric)" : U(1, 5, 5).SC = 0.0013404825737265416
        U(1, 5, 6).SF = "hp (U.K.)" : U(1, 5, 6).LF = "horsepower (U. K.)" : U(1, 5, 6).SC = 0.001341021858656296
        U(1, 5, 7).SF = "hp (m)" : U(1, 5, 7).LF = "horsepower (Metric)" : U(1, 5, 7).SC = 0.0013596215248753635
        U(1, 5, 8).SF = "kW" : U(1, 5, 8).LF = "kilowatt" : U(1, 5, 8).SC = 0.001
        U(1, 5, 9).SF = "MW" : U(1, 5, 9).LF = "megawatt" : U(1, 5, 9).SC = 0.000001
        ' A ton of refrigeration is 3516.85 W, so 1 W = 1 / 3516.85 = 0.000284345 t.
        U(1, 5, 10).SF = "t" : U(1, 5, 10).LF = "ton (refrigeration)" : U(1, 5, 10).SC = 0.00028434512332474514
        U(1, 5, 11).SF = "W" : U(1, 5, 11).LF = "Watt" : U(1, 5, 11).SC = 1
        ' Base Ohm. An abohm is 10^-9 Ω, so 1 Ω counts 10^9 abohm.
        U(1, 6, 0).SF = "abohm" : U(1, 6, 0).LF = "abohm" : U(1, 6, 0).SC = 1000000000
        U(1, 6, 1).SF = "kohm" : U(1, 6, 1).LF = "kiloohm" : U(1, 6, 1).SC = 0.001
        U(1, 6, 2).SF = "Mohm" : U(1, 6, 2).LF = "megaohm" : U(1, 6, 2).SC = 0.000001
        U(1, 6, 3).SF = Chr(181) & "ohm" : U(1, 6, 3).LF = "microhm" : U(1, 6, 3).SC = 1000000
        U(1, 6, 4).SF = "mohm" : U(1, 6, 4).LF = "milligohm" : U(1, 6, 4).SC = 1000
        U(1, 6, 5).SF = "Ohm" : U(1, 6, 5).LF = "Ohm" : U(1, 6, 5).SC = 1
        ' The statohm factor 1.11265 × 10^-12 is the reciprocal of the statfarad and statmho
        ' factor 8.98755 × 10^11.
        U(1, 6, 6).SF = "stohm" : U(1, 6, 6).LF = "statohm" : U(1, 6, 6).SC = 1.1126500297300087E-12
        ' Base Ohm-m. 1 Ω·m = 100 Ω·cm = 10^6 Ω·mm²/m, since 1 m²/m = 10^6 mm²/m.
        U(1, 7, 0).SF = "Ohm-cm" : U(1, 7, 0).LF = "Ohm-centimeter" : U(1, 7, 0).SC = 100
        ' A circular mil is 5.067 × 10^-10 m² and a foot 0.3048 m. 1 Ω·m is therefore 0.3048 /
        ' 5.067e-10 = 6.015 × 10^8 Ω-c.mil/ft.
        U(1, 7, 1).SF = "Ohm-c. mil/ft" : U(1, 7, 1).LF = "Ohm-circular mil/foot" : U(1, 7, 1).SC = 601530534.2914512
        U(1, 7, 2).SF = "Ohm-mm" & Chr(178) & "/m" : U(1, 7, 2).LF = "Ohm-millimeter squared/meter" : U(1, 7, 2).SC = 1000000
        U(1, 7, 3).SF = "Ohm-m" : U(1, 7, 3).LF = "Ohm-meter" : U(1, 7, 3).SC = 1
        U(1, 7, 4).SF = "megohm-m" : U(1, 7, 4).LF = "megohm-meter" : U(1, 7, 4).SC = 0.000001
        U(1, 7, 5).SF = Chr(181) & "ohm-cm" : U(1, 7, 5).LF = "microhm-centimeter" : U(1, 7, 5).SC = 100000000
        U(1, 7, 6).SF = Chr(181) & "ohm-m" : U(1, 7, 6).LF = "microhm-meter" : U(1, 7, 6).SC = 1000000
        ' Base Volt. An abvolt is 10^-8 V, so 1 V = 10^8 abV.
        U(1, 8, 0).SF = "abV" : U(1, 8, 0).LF = "abvolt" : U(1, 8, 0).SC = 100000000
        U(1, 8, 1).SF = "kV" : U(1, 8, 1).LF = "kilovolt" : U(1, 8, 1).SC = 0.001
        U(1, 8, 2).SF = "mV" : U(1, 8, 2).LF = "millivolt" : U(1, 8, 2).SC = 1000
        U(1, 8, 3).SF = "MV" : U(1, 8, 3).LF = "megavolt" : U(1, 8, 3).SC = 0.000001
        U(1, 8, 4).SF = Chr(181) & "V" : U(1, 8, 4).LF = "microvolt" : U(1, 8, 4).SC = 1000000
        ' A statvolt is 299.79 V, so 1 V = 1 / 299.79 = 0.0033356 statvolt.
        U(1, 8, 5).SF = "stv" : U(1, 8, 5).LF = "statvolt" : U(1, 8, 5).SC = 0.003335640484668562
        U(1, 8, 6).SF = "V" : U(1, 8, 6).LF = "Volt" : U(1, 8, 6).SC = 1
        ' Base ppm. 1 ppm = 1000 ppb = 0.0001 %, and one micromole per mole is the same size as
        ' one part per million.
        U(2, 0, 0).SF = Chr(181) & "mol/mol" : U(2, 0, 0).LF = "micromole/mole" : U(2, 0, 0).SC = 1.00000000000001
        U(2, 0, 1).SF = "ppb" : U(2, 0, 1).LF = "part/billion" : U(2, 0, 1).SC = 1000
        U(2, 0, 2).SF = "ppm" : U(2, 0, 2).LF = "part/million" : U(2, 0, 2).SC = 1
        ' Parts per trillion is a million times finer than parts per million. 1 ppm = 10^6 ppt, so
        ' 0.5 ppt to ppm is 0.5 × 1 / 10^6 = 5 × 10^-7 ppm.
        U(2, 0, 3).SF = "ppt" : U(2, 0, 3).LF = "part/trillion" : U(2, 0, 3).SC = 1000000
        U(2, 0, 4).SF = "%" : U(2, 0, 4).LF = "percent" : U(2, 0, 4).SC = 0.0001
        ' Base kg/kWh. Per-MWh rows are 1000 times the per-kWh ones: 1 kg/kWh = 1000 kg/MWh =
        ' 2204.6 lb/MWh.
        U(2, 1, 0).SF = "g/kWh" : U(2, 1, 0).LF = "gram/kilowatt-hour" : U(2, 1, 0).SC = 1000
        U(2, 1, 1).SF = "kg/kWh" : U(2, 1, 1).LF = "kilogram/kilowatt-hour" : U(2, 1, 1).SC = 1
        U(2, 1, 2).SF = "lb/kWh" : U(2, 1, 2).LF = "pound/kilowatt-hour" : U(2, 1, 2).SC = 2.20462247604
        ' A million Btu is 1.055 × 10^9 J, or 293.07 kWh. 1 kg/kWh is therefore 293.07 kg/MMBtu.
        U(2, 1, 3).SF = "kg/MMBtu" : U(2, 1, 3).LF = "kilogram/million Btu" : U(2, 1, 3).SC = 293.0710701722222
        ' Pound per MMBtu is 293.07 × 2.2046 = 646.11. Short ton per MMBtu is 646.11 / 2000 =
        ' 0.32306, and tonne per MMBtu is 293.07 / 1000 = 0.29307.
        U(2, 1, 4).SF = "lb/MMBtu" : U(2, 1, 4).LF = "pound/million Btu" : U(2, 1, 4).SC = 646.1110683787771
        U(2, 1, 5).SF = "ton/MMBtu" : U(2, 1, 5).LF = "ton/million Btu" : U(2, 1, 5).SC = 0.32305553418938854
        U(2, 1, 6).SF = "tonne/MMBtu" : U(2, 1, 6).LF = "tonne/million Btu" : U(2, 1, 6).SC = 0.2930710701722222
        U(2, 1, 7).SF = "kg/MWh" : U(2, 1, 7).LF = "kilogram/megawatt-hour" : U(2, 1, 7).SC = 1000
        U(2, 1, 8).SF = "lb/MWh" : U(2, 1, 8).LF = "pound/megawatt-hour" : U(2, 1, 8).SC = 2204.62247604
        U(2, 1, 9).SF = "ton/MWh" : U(2, 1, 9).LF = "ton/megawatt-hour" : U(2, 1, 9).SC = 1.10231123802
        ' A tonne per megawatt-hour equals a kilogram per kilowatt-hour. It is held at
        ' 1.0000000000001, next to the exact 1 of kg/kWh.
        U(2, 1, 10).SF = "tonne/MWh" : U(2, 1, 10).LF = "tonne/megawatt-hour" : U(2, 1, 10).SC = 1.0000000000001
        ' Base tonne/yr with a 365-day year. 1 tonne/yr = 1000 kg/yr = 1000/365 = 2.7397 kg/d =
        ' 1000/8760 = 0.11416 kg/h.
        U(2, 2, 0).SF = "gt/yr" : U(2, 2, 0).LF = "gigatonne/year" : U(2, 2, 0).SC = 0.000000001
        U(2, 2, 1).SF = "kg/d" : U(2, 2, 1).LF = "kilogram/day" : U(2, 2, 1).SC = 2.73972602739726
        U(2, 2, 2).SF = "kg/h" : U(2, 2, 2).LF = "kilogram/hour" : U(2, 2, 2).SC = 0.1141552511415525
        U(2, 2, 3).SF = "kg/yr" : U(2, 2, 3).LF = "kilogram/year" : U(2, 2, 3).SC = 1000
        ' A tonne is 2204.62 lb over a 365-day year, so 1 tonne/yr = 2204.62 / 365 = 6.04 lb/d.
        ' Per hour, the divisor is 8760 instead, giving 0.2517.
        U(2, 2, 4).SF = "lb/d" : U(2, 2, 4).LF = "pound/day" : U(2, 2, 4).SC = 6.040061578191781
        U(2, 2, 5).SF = "lb/h" : U(2, 2, 5).LF = "pound/hour" : U(2, 2, 5).SC = 0.25166923242465755
        U(2, 2, 6).SF = "lb/yr" : U(2, 2, 6).LF = "pound/year" : U(2, 2, 6).SC = 2204.62247604
        U(2, 2, 7).SF = "kt/yr" : U(2, 2, 7).LF = "kilotonne/year" : U(2, 2, 7).SC = 0.001
        U(2, 2, 8).SF = "Mt/yr" : U(2, 2, 8).LF = "megatonne/year" : U(2, 2, 8).SC = 0.000001
        U(2, 2, 9).SF = "tonne/d" : U(2, 2, 9).LF = "tonne/day" : U(2, 2, 9).SC = 0.0027397260273972603
        ' 8760 hours in a 365-day year give 1 tonne/yr = 1 / 8760 = 0.000114 tonne/h.
        U(2, 2, 10).SF = "tonne/h" : U(2, 2, 10).LF = "tonne/hour" : U(2, 2, 10).SC = 0.00011415525114155251
        U(2, 2, 11).SF = "tonne/yr" : U(2, 2, 11).LF = "tonne/year" : U(2, 2, 11).SC = 1
        ' Base Joule, with literals separate from the Electricity list. MMBtu and MWh rows divide
        ' the Btu and Wh factors by 10^6, so 0.000947817 becomes 9.478 × 10^-10.
        U(2, 3, 0).SF = "Btu" : U(2, 3, 0).LF = "British thermal unit" : U(2, 3, 0).SC = 0.0009478171203133172
        U(2, 3, 1).SF = "erg" : U(2, 3, 1).LF = "erg (dyne-centimeter)" : U(2, 3, 1).SC = 10000000
        U(2, 3, 2).SF = "eV" : U(2, 3, 2).LF = "electron-Volt" : U(2, 3, 2).SC = 6.241509074460763E+18
        U(2, 3, 3).SF = "J" : U(2, 3, 3).LF = "Joule" : U(2, 3, 3).SC = 1
        U(2, 3, 4).SF = "kcal" : U(2, 3, 4).LF = "kilocalorie" : U(2, 3, 4).SC = 0.0002390057361376673
        U(2, 3, 5).SF = "kJ" : U(2, 3, 5).LF = "kilojoule" : U(2, 3, 5).SC = 0.001
        U(2, 3, 6).SF = "kWh" : U(2, 3, 6).LF = "kilowatt-hour" : U(2, 3, 6).SC = 2.7777777777777776E-07
        ' One million Btu per unit makes the factor 10^6 times smaller than per Btu: 0.000947817 /
        ' 10^6 = 9.478 × 10^-10.
        U(2, 3, 7).SF = "MMBtu" : U(2, 3, 7).LF = "million Btu" : U(2, 3, 7).SC = 9.478171203133171E-10
        U(2, 3, 8).SF = "MWh" : U(2, 3, 8).LF = "megawatt-hour" : U(2, 3, 8).SC = 2.7777777777777777E-10
        U(2, 3, 9).SF = "quad" : U(2, 3, 9).LF = "quadrillion British thermal unit" : U(2, 3, 9).SC = 9.478171203133173E-19
        U(2, 3, 10).SF = "W-h" : U(2, 3, 10).LF = "Watt-hour" : U(2, 3, 10).SC = 0.0002777777777777778
        ' Base J/kg. Per-tonne rows are 1000 times the per-kg ones, for example 0.000239 kcal/kg
        ' against 0.239 kcal/tonne.
        U(2, 4, 0).SF = "Btu/lb" : U(2, 4, 0).LF = "British thermal unit/pound" : U(2, 4, 0).SC = 0.0004299225823084272
        U(2, 4, 1).SF = "J/kg" : U(2, 4, 1).LF = "Joule/kilogram" : U(2, 4, 1).SC = 1
        U(2, 4, 2).SF = "kcal/kg" : U(2, 4, 2).LF = "kilocalorie/kilogram" : U(2, 4, 2).SC = 0.0002390057361376673
        U(2, 4, 3).SF = "kcal/tonne" : U(2, 4, 3).LF = "kilocalorie/tonne" : U(2, 4, 3).SC = 0.2390057361376673
        U(2, 4, 4).SF = "kJ/kg" : U(2, 4, 4).LF = "kilojoule/kilogram" : U(2, 4, 4).SC = 0.001
        U(2, 4, 5).SF = "kWh/kg" : U(2, 4, 5).LF = "kilowatt-hour/kilogram" : U(2, 4, 5).SC = 2.7777777777777776E-07
        U(2, 4, 6).SF = "kWh/tonne" : U(2, 4, 6).LF = "kilowatt-hour/tonne" : U(2, 4, 6).SC = 0.0002777777777777778
        U(2, 4, 7).SF = "MJ/tonne" : U(2, 4, 7).LF = "megajoule/tonne" : U(2, 4, 7).SC = 0.001
        ' A short ton is 907.18 kg, so 1 J/kg is 907.18 J per ton. Divided by 1.055 × 10^9 J per
        ' MMBtu, that is 8.598 × 10^-7 MMBtu/ton.
        U(2, 4, 8).SF = "MMBtu/ton" : U(2, 4, 8).LF = "million Btu/ton" : U(2, 4, 8).SC = 8.598451646168543E-07
        U(2, 4, 9).SF = "Wh/kg" : U(2, 4, 9).LF = "Watt-hour/kilogram" : U(2, 4, 9).SC = 0.0002777777777777778
        ' Base J/m³. Per-litre factors are 1000 times smaller than per-cubic-metre ones because a
        ' litre is 0.001 m³.
        U(2, 5, 0).SF = "Btu/bbl" : U(2, 5, 0).LF = "British thermal unit/barrel (Petroleum)" : U(2, 5, 0).SC = 0.00015069086759375805
        U(2, 5, 1).SF = "Btu/ft" & Chr(179) : U(2, 5, 1).LF = "British thermal unit/cubic foot" : U(2, 5, 1).SC = 2.6839191474185054E-05
        ' A U.S. gallon is 0.0037854 m³, giving 0.0037854 / 1055.06 = 3.588 × 10^-6 Btu/gal.
        U(2, 5, 2).SF = "Btu/gal" : U(2, 5, 2).LF = "British thermal unit/U. S. gallon" : U(2, 5, 2).SC = 3.587877799851383E-06
        U(2, 5, 3).SF = "kcal/l" : U(2, 5, 3).LF = "kilocalorie/liter" : U(2, 5, 3).SC = 2.3900573613766727E-07
        U(2, 5, 4).SF = "kcal/m" & Chr(179) : U(2, 5, 4).LF = "kilocalorie/cubic meter" : U(2, 5, 4).SC = 0.0002390057361376673
        U(2, 5, 5).SF = "kJ/l" : U(2, 5, 5).LF = "kilojoule/liter" : U(2, 5, 5).SC = 0.000001
        U(2, 5, 6).SF = "kJ/m" & Chr(179) : U(2, 5, 6).LF = "kilojoule/cubic meter" : U(2, 5, 6).SC = 0.001
        U(2, 5, 7).SF = "J/m" & Chr(179) : U(2, 5, 7).LF = "Joule/cubic meter" : U(2, 5, 7).SC = 1
        U(2, 5, 8).SF = "MMBtu/bbl" : U(2, 5, 8).LF = "million Btu/barrel (Petroleum)" : U(2, 5, 8).SC = 1.5069086759375804E-10
        U(2, 5, 9).SF = "MMBtu/ft" & Chr(179) : U(2, 5, 9).LF = "million Btu/cubic foot" : U(2, 5, 9).SC = 2.6839191474185053E-11
        U(2, 5, 10).SF = "MMBtu/gal" : U(2, 5, 10).LF = "million Btu/U. S. gallon" : U(2, 5, 10).SC = 3.5878777998513823E-12
        U(2, 5, 11).SF = "Wh/l" : U(2, 5, 11).LF = "Watt-hour/liter" : U(2, 5, 11).SC = 2.7777777777777776E-07
        ' Base µg/m³, the entry with factor 1. 1 µg/m³ = 0.001 mg/m³ = 10^-6 g/m³ = 0.001 µg/l.
        U(2, 6, 0).SF = "g/ft" & Chr(179) : U(2, 6, 0).LF = "gram/cubic foot" : U(2, 6, 0).SC = 2.8316849999987784E-08
        U(2, 6, 1).SF = "g/l" : U(2, 6, 1).LF = "gram/liter" : U(2, 6, 1).SC = 9.999999999999999E-10
        U(2, 6, 2).SF = "g/m" & Chr(179) : U(2, 6, 2).LF = "gram/cubic meter" : U(2, 6, 2).SC = 0.000001
        ' 1 µg/m³ is 10^-9 kg/m³, or 6.243 × 10^-11 lb/ft³. Per thousand cubic feet, that becomes
        ' 6.243 × 10^-8.
        U(2, 6, 3).SF = "lb/1000-ft" & Chr(179) : U(2, 6, 3).LF = "pound/thousand cubic foot" : U(2, 6, 3).SC = 6.242796396062635E-08
        U(2, 6, 4).SF = "mg/ft" & Chr(179) : U(2, 6, 4).LF = "milligram/cubic foot" : U(2, 6, 4).SC = 2.831684999998779E-05
        U(2, 6, 5).SF = "mg/l" : U(2, 6, 5).LF = "milligram/liter" : U(2, 6, 5).SC = 0.000001
        U(2, 6, 6).SF = "mg/m" & Chr(179) : U(2, 6, 6).LF = "milligram/cubic meter" : U(2, 6, 6).SC = 0.001
        U(2, 6, 7).SF = Chr(181) & "g/ft" & Chr(179) : U(2, 6, 7).LF = "microgram/cubic foot" : U(2, 6, 7).SC = 0.028316849999987785
        U(2, 6, 8).SF = Chr(181) & "g/l" : U(2, 6, 8).LF = "microgram/liter" : U(2, 6, 8).SC = 0.001
        U(2, 6, 9).SF = Chr(181) & "g/m" & Chr(179) : U(2, 6, 9).LF = "microgram/cubic meter" : U(2, 6, 9).SC = 1
        ' Base is Pa at index 10, so 1 Pa = 0.00001 bar = 0.000145 psi. These thirteen rows are
        ' copied by index into seven other pressure and stress categories, so their order and
        ' count set the order and count of those as well.
        U(2, 7, 0).SF = "atm" : U(2, 7, 0).LF = "atmosphere (standard)" : U(2, 7, 0).SC = 9.869232667160129E-06
        U(2, 7, 1).SF = "bar" : U(2, 7, 1).LF = "bar" : U(2, 7, 1).SC = 0.00001
        ' A foot of water at 39.2 °F is 2989 Pa, giving 1 / 2989 = 0.00033456. An inch of water is
        ' twelve times as many per pascal: 0.0040147.
        U(2, 7, 2).SF = "ft water" : U(2, 7, 2).LF = "foot of water (39.2 " & Chr(176) & "F)" : U(2, 7, 2).SC = 0.000334562292153176
        U(2, 7, 3).SF = "hPa" : U(2, 7, 3).LF = "hectopascal" : U(2, 7, 3).SC = 0.01
        U(2, 7, 4).SF = "in Hg" : U(2, 7, 4).LF = "inch of mercury (32 " & Chr(176) & "F)" : U(2, 7, 4).SC = 0.0002953005864669647
        U(2, 7, 5).SF = "in water" : U(2, 7, 5).LF = "inch of water (39.2 " & Chr(176) & "F)" : U(2, 7, 5).SC = 0.004014747505838112
        U(2, 7, 6).SF = "kPa" : U(2, 7, 6).LF = "kilopascal" : U(2, 7, 6).SC = 0.001
        U(2, 7, 7).SF = "lbf/ft" & Chr(178) : U(2, 7, 7).LF = "pound-force/square foot" : U(2, 7, 7).SC = 0.02088543378837124
        ' Millimetre of mercury and Torr hold the same factor, 0.0075006, so converting one to the
        ' other returns its input.
        U(2, 7, 8).SF = "mm Hg" : U(2, 7, 8).LF = "millimeter of mercury (conventional)" : U(2, 7, 8).SC = 0.0075006150504341364
        U(2, 7, 9).SF = "oz/in" & Chr(178) : U(2, 7, 9).LF = "ounce/square inch" : U(2, 7, 9).SC = 0.002320603754263471
        U(2, 7, 10).SF = "Pa" : U(2, 7, 10).LF = "Pascal" : U(2, 7, 10).SC = 1
        ' A psi is 6894.76 Pa, so 1 Pa = 0.000145038 psi. 30 psi to kPa is 30 × 0.001 /
        ' 0.000145038 = 206.8 kPa.
        U(2, 7, 11).SF = "psi" : U(2, 7, 11).LF = "pound-force/square inch" : U(2, 7, 11).SC = 0.00014503773464146695
        U(2, 7, 12).SF = "Torr" : U(2, 7, 12).LF = "Torr" : U(2, 7, 12).SC = 0.0075006150504341364
        ' Base mW/m². 1 W/m² is 1000 mW/m², giving 0.001, and 1 cm² is 10^-4 m², giving 0.0001
        ' mW/cm².
        U(2, 8, 0).SF = "mW/cm" & Chr(178) : U(2, 8, 0).LF = "milliwatt/square centimeter" : U(2, 8, 0).SC = 0.0001
        ' A square inch is 0.00064516 m², so 1 mW/m² spread per square inch is 0.00064516 mW/in².
        ' The µW row is 1000 times that.
        U(2, 8, 1).SF = "mW/in" & Chr(178) : U(2, 8, 1).LF = "milliwatt/square inch" : U(2, 8, 1).SC = 0.0006451599999826015
        U(2, 8, 2).SF = "mW/m" & Chr(178) : U(2, 8, 2).LF = "milliwatt/square meter" : U(2, 8, 2).SC = 1
        U(2, 8, 3).SF = Chr(181) & "W/cm" & Chr(178) : U(2, 8, 3).LF = "microwatt/square centimeter" : U(2, 8, 3).SC = 0.1
        U(2, 8, 4).SF = Chr(181) & "W/in" & Chr(178) : U(2, 8, 4).LF = "microwatt/square inch" : U(2, 8, 4).SC = 0.6451599999826015
        U(2, 8, 5).SF = "W/cm" & Chr(178) : U(2, 8, 5).LF = "Watt/square centimeter" : U(2, 8, 5).SC = 0.0000001
        ' 1 mW/m² is 0.001 W/m², and a square foot is 0.092903 m². 0.001 × 0.092903 = 9.29 × 10^-5
        ' W/ft².
        U(2, 8, 6).SF = "W/ft" & Chr(178) : U(2, 8, 6).LF = "Watt/square foot" : U(2, 8, 6).SC = 9.290303999749462E-05
        U(2, 8, 7).SF = "W/m" & Chr(178) : U(2, 8, 7).LF = "Watt/square meter" : U(2, 8, 7).SC = 0.001
        ' Base second. Year and month follow a 365-day year: a year is 31,536,000 s, giving 3.17 ×
        ' 10^-8, and a month is a twelfth of that, 2,628,000 s.
        U(2, 9, 0).SF = "d" : U(2, 9, 0).LF = "day" : U(2, 9, 0).SC = 1.1574074074074073E-05
        U(2, 9, 1).SF = "h" : U(2, 9, 1).LF = "hour" : U(2, 9, 1).SC = 0.0002777777777777778
        U(2, 9, 2).SF = "min" : U(2, 9, 2).LF = "minute" : U(2, 9, 2).SC = 0.016666666666666666
        U(2, 9, 3).SF = "mo" : U(2, 9, 3).LF = "month" : U(2, 9, 3).SC = 3.8051750380517503E-07
        U(2, 9, 4).SF = "s" : U(2, 9, 4).LF = "second" : U(2, 9, 4).SC = 1
        ' A week is 604,800 s, giving 1 / 604,800 = 1.6534 × 10^-6 wk per second.
        U(2, 9, 5).SF = "wk" : U(2, 9, 5).LF = "week" : U(2, 9, 5).SC = 1.6534391534391535E-06
        U(2, 9, 6).SF = "yr" : U(2, 9, 6).LF = "year" : U(2, 9, 6).SC = 3.1709791983764586E-08
        ' Base m². 1 m² = 10.764 ft² = 10^-4 ha. A barn is 10^-28 m², hence 10^28.
        U(3, 0, 0).SF = "acre" : U(3, 0, 0).LF = "acre" : U(3, 0, 0).SC = 0.00024710436922532533
        U(3, 0, 1).SF = "barn" : U(3, 0, 1).LF = "barn" : U(3, 0, 1).SC = 1.0E+28
        U(3, 0, 2).SF = "ha" : U(3, 0, 2).LF = "hectare" : U(3, 0, 2).SC = 0.0001
        U(3, 0, 3).SF = "cm" & Chr(178) : U(3, 0, 3).LF = "square centimeter" : U(3, 0, 3).SC = 10000
        U(3, 0, 4).SF = "dm" & Chr(178) : U(3, 0, 4).LF = "square decimeter" : U(3, 0, 4).SC = 100
        U(3, 0, 5).SF = "ft" & Chr(178) : U(3, 0, 5).LF = "square foot" : U(3, 0, 5).SC = 10.763910416709722
        U(3, 0, 6).SF = "in" & Chr(178) : U(3, 0, 6).LF = "square inch" : U(3, 0, 6).SC = 1550.0031000062002
        U(3, 0, 7).SF = "km" & Chr(178) : U(3, 0, 7).LF = "square kilometer" : U(3, 0, 7).SC = 0.000001
        U(3, 0, 8).SF = "m" & Chr(178) : U(3, 0, 8).LF = "square meter" : U(3, 0, 8).SC = 1
        ' A square mile is 2,589,988 m², giving 3.861 × 10^-7 mi² per m².
        U(3, 0, 9).SF = "mi" & Chr(178) : U(3, 0, 9).LF = "square mile" : U(3, 0, 9).SC = 3.8610217499077216E-07
        U(3, 0, 10).SF = "mm" & Chr(178) : U(3, 0, 10).LF = "square millimeter" : U(3, 0, 10).SC = 1000000
        U(3, 0, 11).SF = "yd" & Chr(178) : U(3, 0, 11).LF = "square yard" : U(3, 0, 11).SC = 1.1959899890853953
        ' Base kg/m³. These eleven rows are the source for the density and concentration
        ' categories of Fluid Mechanics, Heat and Mass Transfer, Mechanics and Thermodynamics.
        U(3, 1, 0).SF = "g/cm" & Chr(179) : U(3, 1, 0).LF = "gram/cubic centimeter" : U(3, 1, 0).SC = 0.001
        U(3, 1, 1).SF = "g/l" : U(3, 1, 1).LF = "gram/liter" : U(3, 1, 1).SC = 1.0000000000001
        U(3, 1, 2).SF = "g/m" & Chr(179) : U(3, 1, 2).LF = "gram/cubic meter" : U(3, 1, 2).SC = 1000
        U(3, 1, 3).SF = "kg/m" & Chr(179) : U(3, 1, 3).LF = "kilogram/cubic meter" : U(3, 1, 3).SC = 1
        U(3, 1, 4).SF = "lb/ft" & Chr(179) : U(3, 1, 4).LF = "pound/cubic foot" : U(3, 1, 4).SC = 0.06242797372531442
        U(3, 1, 5).SF = "lb/in" & Chr(179) : U(3, 1, 5).LF = "pound/cubic inch" : U(3, 1, 5).SC = 3.612729960955695E-05
        ' A U.S. gallon is 1/7.4805 of a cubic foot. 0.062428 lb/ft³ / 7.4805 = 0.0083454 lb/gal.
        U(3, 1, 6).SF = "lb/gal" : U(3, 1, 6).LF = "pound/U. S. gallon" : U(3, 1, 6).SC = 0.008345406354526214
        ' Sixteen ounces to the pound give 0.062428 × 16 = 0.99885 oz/ft³. This is close to 1 but
        ' is not the base unit, which is kg/m³ at index 3.
        U(3, 1, 7).SF = "oz/ft" & Chr(179) : U(3, 1, 7).LF = "ounce/cubic foot" : U(3, 1, 7).SC = 0.9988475796050307
        U(3, 1, 8).SF = "oz/in" & Chr(179) : U(3, 1, 8).LF = "ounce/cubic inch" : U(3, 1, 8).SC = 0.0005780367937529113
        U(3, 1, 9).SF = "tonne/m" & Chr(179) : U(3, 1, 9).LF = "tonne/cubic meter" : U(3, 1, 9).SC = 0.001
        U(3, 1, 10).SF = "ton/yd" & Chr(179) : U(3, 1, 10).LF = "ton/cubic yard" : U(3, 1, 10).SC = 0.0008427776452917446
        ' Copies the Electricity energy rows field by field, so those rows must be assigned above
        ' this point. The values are taken now. A Double is copied and a String cannot change in
        ' place, so a later assignment to U(1, 4, …) does not reach this category.
        U(3, 2, 0).SF = U(1, 4, 0).SF : U(3, 2, 0).LF = U(1, 4, 0).LF : U(3, 2, 0).SC = U(1, 4, 0).SC
        U(3, 2, 1).SF = U(1, 4, 1).SF : U(3, 2, 1).LF = U(1, 4, 1).LF : U(3, 2, 1).SC = U(1, 4, 1).SC
        U(3, 2, 2).SF = U(1, 4, 2).SF : U(3, 2, 2).LF = U(1, 4, 2).LF : U(3, 2, 2).SC = U(1, 4, 2).SC
        U(3, 2, 3).SF = U(1, 4, 3).SF : U(3, 2, 3).LF = U(1, 4, 3).LF : U(3, 2, 3).SC = U(1, 4, 3).SC
        U(3, 2, 4).SF = U(1, 4, 4).SF : U(3, 2, 4).LF = U(1, 4, 4).LF : U(3, 2, 4).SC = U(1, 4, 4).SC
        U(3, 2, 5).SF = U(1, 4, 5).SF : U(3, 2, 5).LF = U(1, 4, 5).LF : U(3, 2, 5).SC = U(1, 4, 5).SC
        U(3, 2, 6).SF = U(1, 4, 6).SF : U(3, 2, 6).LF = U(1, 4, 6).LF : U(3, 2, 6).SC = U(1, 4, 6).SC
        U(3, 2, 7).SF = U(1, 4, 7).SF : U(3, 2, 7).LF = U(1, 4, 7).LF : U(3, 2, 7).SC = U(1, 4, 7).SC
        U(3, 2, 8).SF = U(1, 4, 8).SF : U(3, 2, 8).LF = U(1, 4, 8).LF : U(3, 2, 8).SC = U(1, 4, 8).SC
        U(3, 2, 9).SF = U(1, 4, 9).SF : U(3, 2, 9).LF = U(1, 4, 9).LF : U(3, 2, 9).SC = U(1, 4, 9).SC
        U(3, 2, 10).SF = U(1, 4, 10).SF : U(3, 2, 10).LF = U(1, 4, 10).LF : U(3, 2, 10).SC = U(1, 4, 10).SC
        U(3, 2, 11).SF = U(1, 4, 11).SF : U(3, 2, 11).LF = U(1, 4, 11).LF : U(3, 2, 11).SC = U(1, 4, 11).SC
        U(3, 2, 12).SF = U(1, 4, 12).SF : U(3, 2, 12).LF = U(1, 4, 12).LF : U(3, 2, 12).SC = U(1, 4, 12).SC
        ' Base l/100 km, so 1 l/100 km = 0.01 l/km.
        U(3, 3, 0).SF = "l/100 km" : U(3, 3, 0).LF = "liter/100 kilometer" : U(3, 3, 0).SC = 1
        U(3, 3, 1).SF = "l/km" : U(3, 3, 1).LF = "liter/kilometer" : U(3, 3, 1).SC = 0.01
        ' One litre per 100 km is a consumption rate. Rows at indexes 3 to 5 are distance per
        ' volume, and their factors hold the reciprocal of the matching distance-per-volume
        ' figure: 1 / 235.2 = 0.00425 for U.S. mpg.
        U(3, 3, 2).SF = "m/m" & Chr(179) : U(3, 3, 2).LF = "meter/cubic meter" : U(3, 3, 2).SC = 0.00000001
        U(3, 3, 3).SF = "mpg" : U(3, 3, 3).LF = "mile/U.S. gallon" : U(3, 3, 3).SC = 0.004251436831710789
        U(3, 3, 4).SF = "mpg (Imp.)" : U(3, 3, 4).LF = "mile/Imperial gallon" : U(3, 3, 4).SC = 0.003540061899346471
        U(3, 3, 5).SF = "nmpg" : U(3, 3, 5).LF = "nautical mile/U.S. gallon" : U(3, 3, 5).SC = 0.0048924661305030995
        ' Base metre. 1 m = 3.2808 ft = 39.37 in, and a mil is a thousandth of an inch, hence
        ' 39,370. The symbol nm in this list is the nautical mile of 1852 m, so 1/1852 = 0.00054,
        ' not a nanometre.
        U(3, 4, 0).SF = Chr(197) : U(3, 4, 0).LF = "Angstrom" : U(3, 4, 0).SC = 10000000000
        U(3, 4, 1).SF = "cm" : U(3, 4, 1).LF = "centimeter" : U(3, 4, 1).SC = 100
        U(3, 4, 2).SF = "ft" : U(3, 4, 2).LF = "foot" : U(3, 4, 2).SC = 3.280839895013123
        U(3, 4, 3).SF = "in" : U(3, 4, 3).LF = "inch" : U(3, 4, 3).SC = 39.37007874015748
        U(3, 4, 4).SF = "km" : U(3, 4, 4).LF = "kilometer" : U(3, 4, 4).SC = 0.001
        ' The factor 1.0563 × 10^-16 is the metres-to-light-year ratio used for every conversion
        ' in this length list.
        U(3, 4, 5).SF = "l-y" : U(3, 4, 5).LF = "light-year" : U(3, 4, 5).SC = 1.0562673623947694E-16
        U(3, 4, 6).SF = "m" : U(3, 4, 6).LF = "meter" : U(3, 4, 6).SC = 1
        U(3, 4, 7).SF = "mi" : U(3, 4, 7).LF = "mile (U. S. statute)" : U(3, 4, 7).SC = 0.0006213711922373339
        U(3, 4, 8).SF = Chr(181) & "m" : U(3, 4, 8).LF = "micron" : U(3, 4, 8).SC = 1000000
        ' 39,370 mils per metre is 1000 × the 39.37 inches of the row above.
        U(3, 4, 9).SF = "mil" : U(3, 4, 9).LF = "mil" : U(3, 4, 9).SC = 39370.07874015748
        U(3, 4, 10).SF = "mm" : U(3, 4, 10).LF = "millimeter" : U(3, 4, 10).SC = 1000
        U(3, 4, 11).SF = "nm" : U(3, 4, 11).LF = "nautical mile" : U(3, 4, 11).SC = 0.0005399568034557236
        U(3, 4, 12).SF = "yd" : U(3, 4, 12).LF = "yard" : U(3, 4, 12).SC = 1.0936132983377078
        ' Base kilogram. 1 kg = 1000 g = 2.2046 lb, and at 0.2 g per carat, 5000 carats.
        U(3, 5, 0).SF = "amu" : U(3, 5, 0).LF = "atomic mass unit" : U(3, 5, 0).SC = 6.022140762081123E+26
        U(3, 5, 1).SF = "c" : U(3, 5, 1).LF = "carat" : U(3, 5, 1).SC = 5000
        U(3, 5, 2).SF = "g" : U(3, 5, 2).LF = "gram" : U(3, 5, 2).SC = 1000
        ' A grain is 64.79891 mg, so 1 kg = 1 / 0.00006479891 = 15,432.4 grains.
        U(3, 5, 3).SF = "grain" : U(3, 5, 3).LF = "grain" : U(3, 5, 3).SC = 15432.357332265708
        U(3, 5, 4).SF = "kg" : U(3, 5, 4).LF = "kilogram" : U(3, 5, 4).SC = 1
        U(3, 5, 5).SF = "lb" : U(3, 5, 5).LF = "pound (avoirdupois)" : U(3, 5, 5).SC = 2.2046224760379585
        U(3, 5, 6).SF = "mg" : U(3, 5, 6).LF = "milligram" : U(3, 5, 6).SC = 1000000
        U(3, 5, 7).SF = Chr(181) & "g" : U(3, 5, 7).LF = "microgram" : U(3, 5, 7).SC = 1000000000
        U(3, 5, 8).SF = "oz" : U(3, 5, 8).LF = "ounce (avoirdupois)" : U(3, 5, 8).SC = 35.273959616607335
        ' A slug is 14.5939 kg, so 1 kg = 0.06852 slug.
        U(3, 5, 9).SF = "sl" : U(3, 5, 9).LF = "slug" : U(3, 5, 9).SC = 0.06852177964766101
        U(3, 5, 10).SF = "ton" : U(3, 5, 10).LF = "ton (Short, 2000 pounds)" : U(3, 5, 10).SC = 0.0011023112380189792
        U(3, 5, 11).SF = "tonne" : U(3, 5, 11).LF = "tonne (Metric, 1000 kg)" : U(3, 5, 11).SC = 0.001
        ' Copies the Electricity power rows by index; those rows are assigned above this point.
        U(3, 6, 0).SF = U(1, 5, 0).SF : U(3, 6, 0).LF = U(1, 5, 0).LF : U(3, 6, 0).SC = U(1, 5, 0).SC
        U(3, 6, 1).SF = U(1, 5, 1).SF : U(3, 6, 1).LF = U(1, 5, 1).LF : U(3, 6, 1).SC = U(1, 5, 1).SC
        U(3, 6, 2).SF = U(1, 5, 2).SF : U(3, 6, 2).LF = U(1, 5, 2).LF : U(3, 6, 2).SC = U(1, 5, 2).SC
        U(3, 6, 3).SF = U(1, 5, 3).SF : U(3, 6, 3).LF = U(1, 5, 3).LF : U(3, 6, 3).SC = U(1, 5, 3).SC
        U(3, 6, 4).SF = U(1, 5, 4).SF : U(3, 6, 4).LF = U(1, 5, 4).LF : U(3, 6, 4).SC = U(1, 5, 4).SC
        U(3, 6, 5).SF = U(1, 5, 5).SF : U(3, 6, 5).LF = U(1, 5, 5).LF : U(3, 6, 5).SC = U(1, 5, 5).SC
        U(3, 6, 6).SF = U(1, 5, 6).SF : U(3, 6, 6).LF = U(1, 5, 6).LF : U(3, 6, 6).SC = U(1, 5, 6).SC
        U(3, 6, 7).SF = U(1, 5, 7).SF : U(3, 6, 7).LF = U(1, 5, 7).LF : U(3, 6, 7).SC = U(1, 5, 7).SC
        U(3, 6, 8).SF = U(1, 5, 8).SF : U(3, 6, 8).LF = U(1, 5, 8).LF : U(3, 6, 8).SC = U(1, 5, 8).SC
        U(3, 6, 9).SF = U(1, 5, 9).SF : U(3, 6, 9).LF = U(1, 5, 9).LF : U(3, 6, 9).SC = U(1, 5, 9).SC
        U(3, 6, 10).SF = U(1, 5, 10).SF : U(3, 6, 10).LF = U(1, 5, 10).LF : U(3, 6, 10).SC = U(1, 5, 10).SC
        U(3, 6, 11).SF = U(1, 5, 11).SF : U(3, 6, 11).LF = U(1, 5, 11).LF : U(3, 6, 11).SC = U(1, 5, 11).SC

        ' The upper bound is the last index filled in the source category: the thirteen pressure
        ' units 0–12, with Pa at 10 as base. A pressure unit added to U(2, 7, …) shows up here
        ' only if this bound is raised to match.
        For Unitindex = 0 To 12
            U(3, 7, Unitindex).SF = U(2, 7, Unitindex).SF : U(3, 7, Unitindex).LF = U(2, 7, Unitindex).LF : U(3, 7, Unitindex).SC = U(2, 7, Unitindex).SC
        Next

        ' Base m/s. 1 m/s = 3.6 km/h = 3.2808 ft/s = 196.85 ft/min. Fluid Mechanics and Mechanics
        ' speed copy these twelve rows by index.
        U(3, 8, 0).SF = "cm/s" : U(3, 8, 0).LF = "centimeter/second" : U(3, 8, 0).SC = 100
        U(3, 8, 1).SF = "ft/h" : U(3, 8, 1).LF = "foot/hour" : U(3, 8, 1).SC = 11811.023622000745
        U(3, 8, 2).SF = "ft/min" : U(3, 8, 2).LF = "foot/minute" : U(3, 8, 2).SC = 196.85039370078738
        U(3, 8, 3).SF = "ft/s" : U(3, 8, 3).LF = "foot/second" : U(3, 8, 3).SC = 3.280839895013123
        U(3, 8, 4).SF = "in/s" : U(3, 8, 4).LF = "inch/second" : U(3, 8, 4).SC = 39.37007874015748
        U(3, 8, 5).SF = "km/h" : U(3, 8, 5).LF = "kilometer/hour" : U(3, 8, 5).SC = 3.6
        ' A knot is one nautical mile of 1852 m per hour, so 1 m/s = 3600 / 1852 = 1.9438 knots.
        U(3, 8, 6).SF = "knot" : U(3, 8, 6).LF = "knot (nautical mile/hour)" : U(3, 8, 6).SC = 1.9438446603753485
        U(3, 8, 7).SF = "m/min" : U(3, 8, 7).LF = "meter/min" : U(3, 8, 7).SC = 60
        U(3, 8, 8).SF = "m/s" : U(3, 8, 8).LF = "meter/second" : U(3, 8, 8).SC = 1
        ' A statute mile is 1609.344 m, so 1 m/s = 60 / 1609.344 = 0.03728 mi/min. Per hour it is
        ' × 3600 = 2.2369 mph.
        U(3, 8, 9).SF = "mi/min" : U(3, 8, 9).LF = "mile/minute" : U(3, 8, 9).SC = 0.03728227153424004
        U(3, 8, 10).SF = "mph" : U(3, 8, 10).LF = "mile/hour" : U(3, 8, 10).SC = 2.2369362920544025
        U(3, 8, 11).SF = "mi/s" : U(3, 8, 11).LF = "mile/second" : U(3, 8, 11).SC = 0.0006213711922373339
        ' Uses the same °C, °F, K, °R order and degree sizes as every temperature category; the
        ' zero-point shifts are in Tempoffset.
        U(3, 9, 0).SF = Chr(176) & "C" : U(3, 9, 0).LF = "degree Celsius" : U(3, 9, 0).SC = 1
        U(3, 9, 1).SF = Chr(176) & "F" : U(3, 9, 1).LF = "degree Fahrenheit" : U(3, 9, 1).SC = 1.8
        U(3, 9, 2).SF = "K" : U(3, 9, 2).LF = "Kelvin" : U(3, 9, 2).SC = 1.0000000000001
        U(3, 9, 3).SF = Chr(176) & "R" : U(3, 9, 3).LF = "degree Rankine" : U(3, 9, 3).SC = 1.8

        ' Rows are the source scale and columns the target, in the order Celsius, Fahrenheit,
        ' Kelvin, Rankine. That is the same order the unit index follows in every temperature
        ' category. The factor depends only on degree size: 1.8 from a Celsius-sized degree (°C,
        ' K) to a Fahrenheit-sized one (°F, °R), 1/1.8 the other way, and 1 between equal sizes.
        Tempscale(0, 0) = 1
        Tempscale(0, 1) = 1.8
        Tempscale(0, 2) = 1
        Tempscale(0, 3) = 1.8
        ' Row 1 is Fahrenheit as the source. Multiplying by 0.5556 = 1/1.8 shrinks
        ' Fahrenheit-sized degrees to Celsius-sized ones, so 212 °F becomes 117.78 before the
        ' offset is added.
        Tempscale(1, 0) = 0.5555555555555556
        Tempscale(1, 1) = 1
        Tempscale(1, 2) = 0.5555555555555556
        Tempscale(1, 3) = 1
        ' Rows 2 and 0 are identical, and so are rows 3 and 1, because K shares the Celsius degree
        ' size and °R the Fahrenheit one. Only Tempoffset tells those pairs apart.
        Tempscale(2, 0) = 1
        Tempscale(2, 1) = 1.8
        Tempscale(2, 2) = 1
        Tempscale(2, 3) = 1.8
        Tempscale(3, 0) = 0.5555555555555556
        Tempscale(3, 1) = 1
        Tempscale(3, 2) = 0.5555555555555556
        Tempscale(3, 3) = 1

        ' Together with Tempscale the values fit target = source × Tempscale(i, j) + Tempoffset(i,
        ' j), with the offset added after scaling. For example, 100 °C to °F gives 100 × 1.8 + 32
        ' = 212. 32 °F to K gives 32 × 0.5556 + 255.372 ≈ 273.15. 491.67 °R to °C gives 491.67 ×
        ' 0.5556 − 273.15 = 0. The diagonal is zero so a same-scale pair returns its input. Entry
        ' (j, i) has to undo entry (i, j), so changing one side means changing its mirror.
        Tempoffset(0, 0) = 0
        Tempoffset(0, 1) = 32
        ' 0 °C is 273.15 K, and a Celsius degree equals a kelvin. 25 °C to K is therefore 25 × 1 +
        ' 273.15 = 298.15.
        Tempoffset(0, 2) = 273.15
        ' 0 °C is 273.15 × 1.8 = 491.67 °R, so 25 °C to °R gives 25 × 1.8 + 491.67 = 536.67.
        Tempoffset(0, 3) = 491.66999999999996
        ' The offset is −32 / 1.8, applied after scaling. 212 °F to °C is 212 × 0.5556 − 17.778 =
        ' 100.
        Tempoffset(1, 0) = -17.77777777777778
        Tempoffset(1, 1) = 0
        ' (F + 459.67) / 1.8 expands to F × 0.5556 + 459.67 / 1.8. That second term is 255.372.
        Tempoffset(1, 2) = 255.3722222222222
        ' A Rankine degree equals a Fahrenheit degree, and 0 °F is 459.67 °R. 70 °F becomes 70 × 1
        ' + 459.67 = 529.67 °R.
        Tempoffset(1, 3) = 459.66999999999996
        Tempoffset(2, 0) = -273.15
        Tempoffset(2, 1) = -459.66999999999996
        Tempoffset(2, 2) = 0
        ' Kelvin and Rankine both start at absolute zero, so only the scale applies. 300 K × 1.8 +
        ' 0 = 540 °R.
        Tempoffset(2, 3) = 0
        Tempoffset(3, 0) = -273.15
        ' The Rankine row undoes the Fahrenheit row of column 3: 529.67 °R × 1 − 459.67 = 70 °F.
        Tempoffset(3, 1) = -459.66999999999996
        Tempoffset(3, 2) = 0
        Tempoffset(3, 3) = 0

        ' Base second. yr is a 365-day year of 31,536,000 s. yr(s) is the sidereal year, slightly
        ' longer, so its factor is slightly smaller.
        U(3, 10, 0).SF = "d" : U(3, 10, 0).LF = "day" : U(3, 10, 0).SC = 1.1574074074074073E-05
        U(3, 10, 1).SF = "h" : U(3, 10, 1).LF = "hour" : U(3, 10, 1).SC = 0.0002777777777777778
        ' Microsecond, millisecond and nanosecond count 10^6, 10^3 and 10^9 per second. 2500 ms to
        ' s is 2500 × 1 / 1000 = 2.5.
        U(3, 10, 2).SF = Chr(181) & "s" : U(3, 10, 2).LF = "microsecond" : U(3, 10, 2).SC = 1000000
        U(3, 10, 3).SF = "min" : U(3, 10, 3).LF = "minute" : U(3, 10, 3).SC = 0.016666666666666666
        U(3, 10, 4).SF = "mo" : U(3, 10, 4).LF = "month (mean calendar)" : U(3, 10, 4).SC = 3.8051750380517503E-07
        U(3, 10, 5).SF = "ms" : U(3, 10, 5).LF = "millisecond" : U(3, 10, 5).SC = 1000
        U(3, 10, 6).SF = "ns" : U(3, 10, 6).LF = "nanosecond" : U(3, 10, 6).SC = 1000000000
        U(3, 10, 7).SF = "s" : U(3, 10, 7).LF = "second" : U(3, 10, 7).SC = 1
        U(3, 10, 8).SF = "wk" : U(3, 10, 8).LF = "week" : U(3, 10, 8).SC = 1.6534391534391533E-06
        U(3, 10, 9).SF = "yr" : U(3, 10, 9).LF = "year (365 days)" : U(3, 10, 9).SC = 3.1709791983764586E-08
        ' The sidereal year factor 3.16875 × 10^-8 corresponds to about 31,558,150 s, or 365.256
        ' days.
        U(3, 10, 10).SF = "yr(s)" : U(3, 10, 10).LF = "year (sidereal)" : U(3, 10, 10).SC = 3.168753554945395E-08

        ' Base m³. 1 m³ = 1000 l = 264.17 US gallons = 6.29 petroleum barrels.
        U(3, 11, 0).SF = "bbl (Pet.)" : U(3, 11, 0).LF = "barrel (Petroleum)" : U(3, 11, 0).SC = 6.28981056977507
        U(3, 11, 1).SF = "cm" & Chr(179) : U(3, 11, 1).LF = "cubic centimeter (milliliter)" : U(3, 11, 1).SC = 1000000
        U(3, 11, 2).SF = "ft" & Chr(179) : U(3, 11, 2).LF = "cubic foot" : U(3, 11, 2).SC = 35.31466247128476
        U(3, 11, 3).SF = "in" & Chr(179) : U(3, 11, 3).LF = "cubic inch" : U(3, 11, 3).SC = 61023.75899032529
        U(3, 11, 4).SF = "m" & Chr(179) : U(3, 11, 4).LF = "cubic meter" : U(3, 11, 4).SC = 1
        ' A U.S. liquid gallon is 0.0037854 m³, so 1 m³ = 264.172 gal. The Imperial gallon of
        ' 0.00454609 m³ gives 219.97 on the next line.
        U(3, 11, 5).SF = "gal" : U(3, 11, 5).LF = "U. S. gallon (liquid)" : U(3, 11, 5).SC = 264.1720372841846
        U(3, 11, 6).SF = "Imp. gal." : U(3, 11, 6).LF = "Imperial gallon" : U(3, 11, 6).SC = 219.96924829908778
        U(3, 11, 7).SF = "l" : U(3, 11, 7).LF = "liter" : U(3, 11, 7).SC = 1000
        ' The U.S. fluid ounce, pint and quart rows are 128, 8 and 4 times the gallon factor of
        ' 264.172. That gives 33,814, 2113.4 and 1056.7.
        U(3, 11, 8).SF = "oz" : U(3, 11, 8).LF = "ounce (U. S. fluid)" : U(3, 11, 8).SC = 33814.0222016107
        U(3, 11, 9).SF = "pt" : U(3, 11, 9).LF = "pint (U. S. liquid)" : U(3, 11, 9).SC = 2113.376298273477
        U(3, 11, 10).SF = "qt" : U(3, 11, 10).LF = "quart (U. S. liquid)" : U(3, 11, 10).SC = 1056.6882607957348
        U(3, 11, 11).SF = "yd" & Chr(179) : U(3, 11, 11).LF = "cubic yard" : U(3, 11, 11).SC = 1.307950547436162

        ' Fluid Mechanics density takes the eleven General density rows 0–10. The bound matches
        ' the last index of U(3, 1, …).
        For Unitindex = 0 To 10
            U(4, 0, Unitindex).SF = U(3, 1, Unitindex).SF : U(4, 0, Unitindex).LF = U(3, 1, Unitindex).LF : U(4, 0, Unitindex).SC = U(3, 1, Unitindex).SC
        Next
        ' Base Pa-s. 1 Pa-s = 10 P = 1000 cP. Heat and Mass Transfer dynamic viscosity copies
        ' these ten rows.
        U(4, 1, 0).SF = "cP" : U(4, 1, 0).LF = "centiPoise" : U(4, 1, 0).SC = 1000
        U(4, 1, 1).SF = "gf-s/cm" & Chr(178) : U(4, 1, 1).LF = "gram force-second/square centimeter" : U(4, 1, 1).SC = 0.0102000005916
        U(4, 1, 2).SF = "kg/h-m" : U(4, 1, 2).LF = "kilogram/hour-meter" : U(4, 1, 2).SC = 3600
        ' A kilogram per second-metre equals a pascal-second. It is held at 1.000000000001, which
        ' is 10^-12 above 1, next to the exact 1 of Pa-s at index 9.
        U(4, 1, 3).SF = "kg/s-m" : U(4, 1, 3).LF = "kilogram/second-meter" : U(4, 1, 3).SC = 1.000000000001
        ' A pascal-second is a pascal times a second. The lbf-s/ft² and lbf-s/in² factors
        ' therefore match the lbf/ft² and psi pressure factors, 0.0208854 and 0.000145038.
        U(4, 1, 4).SF = "lbf-s/ft" & Chr(178) : U(4, 1, 4).LF = "pound force-second/square foot" : U(4, 1, 4).SC = 0.02088543378837124
        U(4, 1, 5).SF = "lbf-s/in" & Chr(178) : U(4, 1, 5).LF = "pound force-second/square inch" : U(4, 1, 5).SC = 0.00014503773464146695
        U(4, 1, 6).SF = "lbm/h-ft" : U(4, 1, 6).LF = "pound mass/hour-foot" : U(4, 1, 6).SC = 2419.2
        ' 1 Pa-s is 1 kg/s-m, or 2.2046 lb/s over 3.2808 ft, which is 0.67197 lbm/s-ft.
        U(4, 1, 7).SF = "lbm/s-ft" : U(4, 1, 7).LF = "pound mass/second-foot" : U(4, 1, 7).SC = 0.671968949659
        U(4, 1, 8).SF = "P" : U(4, 1, 8).LF = "Poise" : U(4, 1, 8).SC = 10
        U(4, 1, 9).SF = "Pa-s" : U(4, 1, 9).LF = "Pascal-second" : U(4, 1, 9).SC = 1
        ' Fluid Mechanics energy is filled row by row from U(1, 4, …). Its unit list and factors
        ' follow Electricity energy, and editing a U(1, 4, …) row changes this category on the
        ' next call.
        U(4, 2, 0).SF = U(1, 4, 0).SF : U(4, 2, 0).LF = U(1, 4, 0).LF : U(4, 2, 0).SC = U(1, 4, 0).SC
        U(4, 2, 1).SF = U(1, 4, 1).SF : U(4, 2, 1).LF = U(1, 4, 1).LF : U(4, 2, 1).SC = U(1, 4, 1).SC
        U(4, 2, 2).SF = U(1, 4, 2).SF : U(4, 2, 2).LF = U(1, 4, 2).LF : U(4, 2, 2).SC = U(1, 4, 2).SC
        U(4, 2, 3).SF = U(1, 4, 3).SF : U(4, 2, 3).LF = U(1, 4, 3).LF : U(4, 2, 3).SC = U(1, 4, 3).SC
        U(4, 2, 4).SF = U(1, 4, 4).SF : U(4, 2, 4).LF = U(1, 4, 4).LF : U(4, 2, 4).SC = U(1, 4, 4).SC
        U(4, 2, 5).SF = U(1, 4, 5).SF : U(4, 2, 5).LF = U(1, 4, 5).LF : U(4, 2, 5).SC = U(1, 4, 5).SC
        U(4, 2, 6).SF = U(1, 4, 6).SF : U(4, 2, 6).LF = U(1, 4, 6).LF : U(4, 2, 6).SC = U(1, 4, 6).SC
        U(4, 2, 7).SF = U(1, 4, 7).SF : U(4, 2, 7).LF = U(1, 4, 7).LF : U(4, 2, 7).SC = U(1, 4, 7).SC
        U(4, 2, 8).SF = U(1, 4, 8).SF : U(4, 2, 8).LF = U(1, 4, 8).LF : U(4, 2, 8).SC = U(1, 4, 8).SC
        U(4, 2, 9).SF = U(1, 4, 9).SF : U(4, 2, 9).LF = U(1, 4, 9).LF : U(4, 2, 9).SC = U(1, 4, 9).SC
        U(4, 2, 10).SF = U(1, 4, 10).SF : U(4, 2, 10).LF = U(1, 4, 10).LF : U(4, 2, 10).SC = U(1, 4, 10).SC
        U(4, 2, 11).SF = U(1, 4, 11).SF : U(4, 2, 11).LF = U(1, 4, 11).LF : U(4, 2, 11).SC = U(1, 4, 11).SC
        U(4, 2, 12).SF = U(1, 4, 12).SF : U(4, 2, 12).LF = U(1, 4, 12).LF : U(4, 2, 12).SC = U(1, 4, 12).SC
        ' Base m²/s. A stokes is 10^-4 m²/s, so 1 m²/s = 10^4 St = 10^6 cSt.
        U(4, 3, 0).SF = "cm" & Chr(178) & "/s" : U(4, 3, 0).LF = "square centimeter/second" : U(4, 3, 0).SC = 10000
        U(4, 3, 1).SF = "cSt" : U(4, 3, 1).LF = "centistoke" : U(4, 3, 1).SC = 1000000
        ' 1 m²/s is 10.7639 ft²/s, and an hour is 3600 s. 10.7639 × 3600 = 38,750 ft²/h.
        U(4, 3, 2).SF = "ft" & Chr(178) & "/h" : U(4, 3, 2).LF = "square foot/hour" : U(4, 3, 2).SC = 38750.077500155
        U(4, 3, 3).SF = "ft" & Chr(178) & "/s" : U(4, 3, 3).LF = "square foot/second" : U(4, 3, 3).SC = 10.763910416709722
        U(4, 3, 4).SF = "in" & Chr(178) & "/s" : U(4, 3, 4).LF = "square inch/second" : U(4, 3, 4).SC = 1550.0031000062
        ' 1 m²/s is 1 m³ per metre per second, which is 1000 l per 100 cm per second, or 10
        ' l/cm-s. Per day that is 10 × 86,400 = 864,000.
        U(4, 3, 5).SF = "l/cm-d" : U(4, 3, 5).LF = "liter/centimeter-day" : U(4, 3, 5).SC = 864000
        U(4, 3, 6).SF = "m" & Chr(178) & "/h" : U(4, 3, 6).LF = "square meter/hour" : U(4, 3, 6).SC = 3600
        U(4, 3, 7).SF = "m" & Chr(178) & "/s" : U(4, 3, 7).LF = "square meter/second" : U(4, 3, 7).SC = 1
        U(4, 3, 8).SF = "St" : U(4, 3, 8).LF = "Stoke" : U(4, 3, 8).SC = 10000
        ' Fluid Mechanics mass flow rate reuses the twelve Chemistry mass reaction rate rows, base
        ' kg/s. The bound 11 is the last index of U(0, 1, …).
        For Unitindex = 0 To 11
            U(4, 4, Unitindex).SF = U(0, 1, Unitindex).SF : U(4, 4, Unitindex).LF = U(0, 1, Unitindex).LF : U(4, 4, Unitindex).SC = U(0, 1, Unitindex).SC
        Next
        ' Fluid Mechanics power takes the twelve Electricity power rows, base watt, by index.
        U(4, 5, 0).SF = U(1, 5, 0).SF : U(4, 5, 0).LF = U(1, 5, 0).LF : U(4, 5, 0).SC = U(1, 5, 0).SC
        U(4, 5, 1).SF = U(1, 5, 1).SF : U(4, 5, 1).LF = U(1, 5, 1).LF : U(4, 5, 1).SC = U(1, 5, 1).SC
        U(4, 5, 2).SF = U(1, 5, 2).SF : U(4, 5, 2).LF = U(1, 5, 2).LF : U(4, 5, 2).SC = U(1, 5, 2).SC
        U(4, 5, 3).SF = U(1, 5, 3).SF : U(4, 5, 3).LF = U(1, 5, 3).LF : U(4, 5, 3).SC = U(1, 5, 3).SC
        U(4, 5, 4).SF = U(1, 5, 4).SF : U(4, 5, 4).LF = U(1, 5, 4).LF : U(4, 5, 4).SC = U(1, 5, 4).SC
        U(4, 5, 5).SF = U(1, 5, 5).SF : U(4, 5, 5).LF = U(1, 5, 5).LF : U(4, 5, 5).SC = U(1, 5, 5).SC
        U(4, 5, 6).SF = U(1, 5, 6).SF : U(4, 5, 6).LF = U(1, 5, 6).LF : U(4, 5, 6).SC = U(1, 5, 6).SC
        U(4, 5, 7).SF = U(1, 5, 7).SF : U(4, 5, 7).LF = U(1, 5, 7).LF : U(4, 5, 7).SC = U(1, 5, 7).SC
        U(4, 5, 8).SF = U(1, 5, 8).SF : U(4, 5, 8).LF = U(1, 5, 8).LF : U(4, 5, 8).SC = U(1, 5, 8).SC
        U(4, 5, 9).SF = U(1, 5, 9).SF : U(4, 5, 9).LF = U(1, 5, 9).LF : U(4, 5, 9).SC = U(1, 5, 9).SC
        U(4, 5, 10).SF = U(1, 5, 10).SF : U(4, 5, 10).LF = U(1, 5, 10).LF : U(4, 5, 10).SC = U(1, 5, 10).SC
        U(4, 5, 11).SF = U(1, 5, 11).SF : U(4, 5, 11).LF = U(1, 5, 11).LF : U(4, 5, 11).SC = U(1, 5, 11).SC

        ' Fluid Mechanics pressure takes the thirteen pressure rows 0–12, base Pa.
        For Unitindex = 0 To 12
            U(4, 6, Unitindex).SF = U(2, 7, Unitindex).SF : U(4, 6, Unitindex).LF = U(2, 7, Unitindex).LF : U(4, 6, Unitindex).SC = U(2, 7, Unitindex).SC
        Next

        ' Fluid Mechanics speed takes the twelve General speed rows 0 to 11, base m/s, written out
        ' one index per line.
        U(4, 7, 0).SF = U(3, 8, 0).SF : U(4, 7, 0).LF = U(3, 8, 0).LF : U(4, 7, 0).SC = U(3, 8, 0).SC
        U(4, 7, 1).SF = U(3, 8, 1).SF : U(4, 7, 1).LF = U(3, 8, 1).LF : U(4, 7, 1).SC = U(3, 8, 1).SC
        U(4, 7, 2).SF = U(3, 8, 2).SF : U(4, 7, 2).LF = U(3, 8, 2).LF : U(4, 7, 2).SC = U(3, 8, 2).SC
        U(4, 7, 3).SF = U(3, 8, 3).SF : U(4, 7, 3).LF = U(3, 8, 3).LF : U(4, 7, 3).SC = U(3, 8, 3).SC
        U(4, 7, 4).SF = U(3, 8, 4).SF : U(4, 7, 4).LF = U(3, 8, 4).LF : U(4, 7, 4).SC = U(3, 8, 4).SC
        U(4, 7, 5).SF = U(3, 8, 5).SF : U(4, 7, 5).LF = U(3, 8, 5).LF : U(4, 7, 5).SC = U(3, 8, 5).SC
        U(4, 7, 6).SF = U(3, 8, 6).SF : U(4, 7, 6).LF = U(3, 8, 6).LF : U(4, 7, 6).SC = U(3, 8, 6).SC
        U(4, 7, 7).SF = U(3, 8, 7).SF : U(4, 7, 7).LF = U(3, 8, 7).LF : U(4, 7, 7).SC = U(3, 8, 7).SC
        U(4, 7, 8).SF = U(3, 8, 8).SF : U(4, 7, 8).LF = U(3, 8, 8).LF : U(4, 7, 8).SC = U(3, 8, 8).SC
        U(4, 7, 9).SF = U(3, 8, 9).SF : U(4, 7, 9).LF = U(3, 8, 9).LF : U(4, 7, 9).SC = U(3, 8, 9).SC
        U(4, 7, 10).SF = U(3, 8, 10).SF : U(4, 7, 10).LF = U(3, 8, 10).LF : U(4, 7, 10).SC = U(3, 8, 10).SC
        U(4, 7, 11).SF = U(3, 8, 11).SF : U(4, 7, 11).LF = U(3, 8, 11).LF : U(4, 7, 11).SC = U(3, 8, 11).SC

        ' Stress shares the pressure units, base Pa, with the same bound as the pressure copy.
        For Unitindex = 0 To 12
            U(4, 8, Unitindex).SF = U(2, 7, Unitindex).SF : U(4, 8, Unitindex).LF = U(2, 7, Unitindex).LF : U(4, 8, Unitindex).SC = U(2, 7, Unitindex).SC
        Next
        ' Base m³/s. 1 m³/s = 1000 l/s = 60,000 l/min = 86,400 m³/d. HVAC, Oil & Gas and
        ' Thermodynamics volume flow rate copy these twelve rows.
        U(4, 9, 0).SF = "cm" & Chr(179) & "/s" : U(4, 9, 0).LF = "cubic centimeter/second" : U(4, 9, 0).SC = 1000000
        ' 1 m³/s is 35.3147 ft³/s, so per minute it is 35.3147 × 60 = 2118.88 ft³/min.
        U(4, 9, 1).SF = "ft" & Chr(179) & "/min" : U(4, 9, 1).LF = "cubic foot/minute" : U(4, 9, 1).SC = 2118.879748277086
        U(4, 9, 2).SF = "ft" & Chr(179) & "/s" : U(4, 9, 2).LF = "cubic foot/second" : U(4, 9, 2).SC = 35.31466247128476
        ' The gallon rows scale 264.172 gal per m³ by time. Per day that is 264.172 × 86,400 =
        ' 22,824,464, per hour × 3600, and per minute × 60.
        U(4, 9, 3).SF = "gpd" : U(4, 9, 3).LF = "U. S. gallon/day" : U(4, 9, 3).SC = 22824464.021353558
        U(4, 9, 4).SF = "gph" : U(4, 9, 4).LF = "U. S. gallon/hour" : U(4, 9, 4).SC = 951019.3342230648
        U(4, 9, 5).SF = "gpm" : U(4, 9, 5).LF = "U. S. gallon/minute" : U(4, 9, 5).SC = 15850.322237051081
        U(4, 9, 6).SF = "l/min" : U(4, 9, 6).LF = "liter/minute" : U(4, 9, 6).SC = 60000
        U(4, 9, 7).SF = "l/s" : U(4, 9, 7).LF = "liter/second" : U(4, 9, 7).SC = 1000
        U(4, 9, 8).SF = "m" & Chr(179) & "/d" : U(4, 9, 8).LF = "cubic meter/day" : U(4, 9, 8).SC = 86400
        U(4, 9, 9).SF = "m" & Chr(179) & "/s" : U(4, 9, 9).LF = "cubic meter/second" : U(4, 9, 9).SC = 1
        ' 1 m³ is 1.30795 yd³. Per day that gives 1.30795 × 86,400 = 113,007, and per minute
        ' 1.30795 × 60 = 78.477.
        U(4, 9, 10).SF = "yd" & Chr(179) & "/d" : U(4, 9, 10).LF = "cubic yard/day" : U(4, 9, 10).SC = 113006.919908
        U(4, 9, 11).SF = "yd" & Chr(179) & "/min" : U(4, 9, 11).LF = "cubic yard/minute" : U(4, 9, 11).SC = 78.47702771396615

        ' Concentration here reuses the General density rows, base kg/m³.
        U(5, 0, 0).SF = U(3, 1, 0).SF : U(5, 0, 0).LF = U(3, 1, 0).LF : U(5, 0, 0).SC = U(3, 1, 0).SC
        U(5, 0, 1).SF = U(3, 1, 1).SF : U(5, 0, 1).LF = U(3, 1, 1).LF : U(5, 0, 1).SC = U(3, 1, 1).SC
        U(5, 0, 2).SF = U(3, 1, 2).SF : U(5, 0, 2).LF = U(3, 1, 2).LF : U(5, 0, 2).SC = U(3, 1, 2).SC
        U(5, 0, 3).SF = U(3, 1, 3).SF : U(5, 0, 3).LF = U(3, 1, 3).LF : U(5, 0, 3).SC = U(3, 1, 3).SC
        U(5, 0, 4).SF = U(3, 1, 4).SF : U(5, 0, 4).LF = U(3, 1, 4).LF : U(5, 0, 4).SC = U(3, 1, 4).SC
        U(5, 0, 5).SF = U(3, 1, 5).SF : U(5, 0, 5).LF = U(3, 1, 5).LF : U(5, 0, 5).SC = U(3, 1, 5).SC
        U(5, 0, 6).SF = U(3, 1, 6).SF : U(5, 0, 6).LF = U(3, 1, 6).LF : U(5, 0, 6).SC = U(3, 1, 6).SC
        U(5, 0, 7).SF = U(3, 1, 7).SF : U(5, 0, 7).LF = U(3, 1, 7).LF : U(5, 0, 7).SC = U(3, 1, 7).SC
        U(5, 0, 8).SF = U(3, 1, 8).SF : U(5, 0, 8).LF = U(3, 1, 8).LF : U(5, 0, 8).SC = U(3, 1, 8).SC
        U(5, 0, 9).SF = U(3, 1, 9).SF : U(5, 0, 9).LF = U(3, 1, 9).LF : U(5, 0, 9).SC = U(3, 1, 9).SC
        U(5, 0, 10).SF = U(3, 1, 10).SF : U(5, 0, 10).LF = U(3, 1, 10).LF : U(5, 0, 10).SC = U(3, 1, 10).SC
        ' Base W/m-K. 1 W/m-K = 0.01 W/cm-K = 0.8604 kcal/h-m-K, since 1 kcal/h is 1.1622 W.
        U(5, 1, 0).SF = "Btu/h-ft-" & Chr(176) & "F" : U(5, 1, 0).LF = "British thermal unit (It)/hour-foot-degree Fahrenheit" : U(5, 1, 0).SC = 0.5777892051642799
        ' With thickness in inches over square feet, the per-foot figure is multiplied by 12:
        ' 0.57779 × 12 = 6.9335.
        U(5, 1, 1).SF = "Btu-in/h-ft" & Chr(178) & " -" & Chr(176) & "F" : U(5, 1, 1).LF = "British thermal unit-inch (It)/hour-square foot-degree Fahrenheit" : U(5, 1, 1).SC = 6.93347046197136
        ' 1 W/m-K is 0.239 cal/s-m-K, and a centimetre is 1/100 of a metre. 0.239 / 100 = 0.00239
        ' cal/s-cm-K.
        U(5, 1, 2).SF = "cal/s-cm-K" : U(5, 1, 2).LF = "calorie/second-centimeter-Kelvin" : U(5, 1, 2).SC = 0.002390057361376673
        U(5, 1, 3).SF = "kcal/h-m-K" : U(5, 1, 3).LF = "kilocalorie/hour-meter-Kelvin" : U(5, 1, 3).SC = 0.8604206500956023
        U(5, 1, 4).SF = "mW/cm-K" : U(5, 1, 4).LF = "milliwatt/centimeter-Kelvin" : U(5, 1, 4).SC = 10
        U(5, 1, 5).SF = "W/cm-K" : U(5, 1, 5).LF = "Watt/centimeter-Kelvin" : U(5, 1, 5).SC = 0.01
        U(5, 1, 6).SF = "W/m-K" : U(5, 1, 6).LF = "Watt/meter-Kelvin" : U(5, 1, 6).SC = 1
        ' Heat and Mass Transfer density takes the same eleven General density rows as
        ' concentration above. Both categories show identical units and factors.
        For Unitindex = 0 To 10
            U(5, 2, Unitindex).SF = U(3, 1, Unitindex).SF : U(5, 2, Unitindex).LF = U(3, 1, Unitindex).LF : U(5, 2, Unitindex).SC = U(3, 1, Unitindex).SC
        Next
        ' Base m²/s. Per-day rows multiply by 86,400, so cm²/d is 10^4 × 86,400 = 8.64 × 10^8.
        U(5, 3, 0).SF = "l/cm-d" : U(5, 3, 0).LF = "liter/centimeter-day" : U(5, 3, 0).SC = 864000
        U(5, 3, 1).SF = "in" & Chr(178) & "/s" : U(5, 3, 1).LF = "square inch/second" : U(5, 3, 1).SC = 1550.0031000062
        ' Per-day and per-second square centimetre rows differ by 86,400: 10^4 × 86,400 = 8.64 ×
        ' 10^8.
        U(5, 3, 2).SF = "cm" & Chr(178) & "/d" : U(5, 3, 2).LF = "square centimeter/day" : U(5, 3, 2).SC = 864000000
        U(5, 3, 3).SF = "cm" & Chr(178) & "/s" : U(5, 3, 3).LF = "square centimeter/second" : U(5, 3, 3).SC = 10000
        U(5, 3, 4).SF = "ft" & Chr(178) & "/h" : U(5, 3, 4).LF = "square foot/hour" : U(5, 3, 4).SC = 38750.077500155
        U(5, 3, 5).SF = "ft" & Chr(178) & "/s" : U(5, 3, 5).LF = "square foot/second" : U(5, 3, 5).SC = 10.763910416709722
        U(5, 3, 6).SF = "m" & Chr(178) & "/s" : U(5, 3, 6).LF = "square meter/second" : U(5, 3, 6).SC = 1
        U(5, 3, 7).SF = "m" & Chr(178) & "/h" : U(5, 3, 7).LF = "square meter/hour" : U(5, 3, 7).SC = 3600
        ' Copies Fluid Mechanics dynamic viscosity, which is assigned earlier in this routine.
        ' Base Pa-s.
        U(5, 4, 0).SF = U(4, 1, 0).SF : U(5, 4, 0).LF = U(4, 1, 0).LF : U(5, 4, 0).SC = U(4, 1, 0).SC
        U(5, 4, 1).SF = U(4, 1, 1).SF : U(5, 4, 1).LF = U(4, 1, 1).LF : U(5, 4, 1).SC = U(4, 1, 1).SC
        U(5, 4, 2).SF = U(4, 1, 2).SF : U(5, 4, 2).LF = U(4, 1, 2).LF : U(5, 4, 2).SC = U(4, 1, 2).SC
        U(5, 4, 3).SF = U(4, 1, 3).SF : U(5, 4, 3).LF = U(4, 1, 3).LF : U(5, 4, 3).SC = U(4, 1, 3).SC
        U(5, 4, 4).SF = U(4, 1, 4).SF : U(5, 4, 4).LF = U(4, 1, 4).LF : U(5, 4, 4).SC = U(4, 1, 4).SC
        U(5, 4, 5).SF = U(4, 1, 5).SF : U(5, 4, 5).LF = U(4, 1, 5).LF : U(5, 4, 5).SC = U(4, 1, 5).SC
        U(5, 4, 6).SF = U(4, 1, 6).SF : U(5, 4, 6).LF = U(4, 1, 6).LF : U(5, 4, 6).SC = U(4, 1, 6).SC
        U(5, 4, 7).SF = U(4, 1, 7).SF : U(5, 4, 7).LF = U(4, 1, 7).LF : U(5, 4, 7).SC = U(4, 1, 7).SC
        U(5, 4, 8).SF = U(4, 1, 8).SF : U(5, 4, 8).LF = U(4, 1, 8).LF : U(5, 4, 8).SC = U(4, 1, 8).SC
        U(5, 4, 9).SF = U(4, 1, 9).SF : U(5, 4, 9).LF = U(4, 1, 9).LF : U(5, 4, 9).SC = U(4, 1, 9).SC
        ' Base W/m². 1 W/m² = 0.0001 W/cm² = 0.0929 W/ft², since 1 ft² is 0.0929 m².
        U(5, 5, 0).SF = "Btu/h-ft" & Chr(178) : U(5, 5, 0).LF = "British thermal unit (It)/hour-square foot" : U(5, 5, 0).SC = 0.3169983306281506
        U(5, 5, 1).SF = "Btu/s-ft" & Chr(178) : U(5, 5, 1).LF = "British thermal unit (It)/second-square foot" : U(5, 5, 1).SC = 8.805509184115292E-05
        U(5, 5, 2).SF = "cal/s-cm" & Chr(178) : U(5, 5, 2).LF = "calorie/second-square centimeter" : U(5, 5, 2).SC = 2.390057361376673E-05
        U(5, 5, 3).SF = "kcal/h-m" & Chr(178) : U(5, 5, 3).LF = "kilocalorie/hour-square meter" : U(5, 5, 3).SC = 0.8604206500956023
        ' 1 W/m² is 0.001 kW per m². Per square foot that is × 0.092903 = 9.29 × 10^-5, and per
        ' square inch × 0.00064516 = 6.45 × 10^-7.
        U(5, 5, 4).SF = "kW/ft" & Chr(178) : U(5, 5, 4).LF = "kilowatt/square foot" : U(5, 5, 4).SC = 0.00009290304
        U(5, 5, 5).SF = "kW/in" & Chr(178) : U(5, 5, 5).LF = "kilowatt/square inch" : U(5, 5, 5).SC = 0.00000064516
        U(5, 5, 6).SF = "kW/m" & Chr(178) : U(5, 5, 6).LF = "kilowatt/square meter" : U(5, 5, 6).SC = 0.001
        U(5, 5, 7).SF = "W/cm" & Chr(178) : U(5, 5, 7).LF = "Watt/square centimeter" : U(5, 5, 7).SC = 0.0001
        U(5, 5, 8).SF = "W/ft" & Chr(178) : U(5, 5, 8).LF = "Watt/square foot" : U(5, 5, 8).SC = 0.09290304
        U(5, 5, 9).SF = "W/in" & Chr(178) : U(5, 5, 9).LF = "Watt/square inch" : U(5, 5, 9).SC = 0.0006451600000000001
        U(5, 5, 10).SF = "W/m" & Chr(178) : U(5, 5, 10).LF = "Watt/square meter" : U(5, 5, 10).SC = 1
        ' Base W/m²-K. Kelvin and Celsius degrees are equal, so the metric rows match the heat
        ' flux factors.
        U(5, 6, 0).SF = "Btu/ft" & Chr(178) & " -h-" & Chr(176) & "F" : U(5, 6, 0).LF = "British thermal unit (It)/square foot-hour-degree Fahrenheit" : U(5, 6, 0).SC = 0.17611018368230588
        U(5, 6, 1).SF = "Btu/ft" & Chr(178) & " -s-" & Chr(176) & "F" : U(5, 6, 1).LF = "British thermal unit (It)/square foot-second-degree Fahrenheit" : U(5, 6, 1).SC = 4.891949546730718E-05
        U(5, 6, 2).SF = "cal/cm" & Chr(178) & " -s-K" : U(5, 6, 2).LF = "calorie/square centimeter-second-Kelvin" : U(5, 6, 2).SC = 2.390057361376673E-05
        U(5, 6, 3).SF = "kcal/m" & Chr(178) & " -h- K" : U(5, 6, 3).LF = "kilocalorie/square meter-hour-Kelvin" : U(5, 6, 3).SC = 0.8604206500956023
        U(5, 6, 4).SF = "kW/ft" & Chr(178) & " -K" : U(5, 6, 4).LF = "kilowatt/square foot-Kelvin" : U(5, 6, 4).SC = 0.00009290304
        U(5, 6, 5).SF = "kW/in" & Chr(178) & " -K" : U(5, 6, 5).LF = "kilowatt/square inch-Kelvin" : U(5, 6, 5).SC = 0.00000064516
        U(5, 6, 6).SF = "kW/m" & Chr(178) & " -K" : U(5, 6, 6).LF = "kilowatt/square meter-Kelvin" : U(5, 6, 6).SC = 0.001
        U(5, 6, 7).SF = "W/cm" & Chr(178) & " -K" : U(5, 6, 7).LF = "Watt/square centimeter-Kelvin" : U(5, 6, 7).SC = 0.0001
        U(5, 6, 8).SF = "W/ft" & Chr(178) & " -K" : U(5, 6, 8).LF = "Watt/square foot-Kelvin" : U(5, 6, 8).SC = 0.09290304
        U(5, 6, 9).SF = "W/in" & Chr(178) & " -K" : U(5, 6, 9).LF = "Watt/square inch-Kelvin" : U(5, 6, 9).SC = 0.0006451600000000001
        U(5, 6, 10).SF = "W/m" & Chr(178) & " -K" : U(5, 6, 10).LF = "Watt/square meter-Kelvin" : U(5, 6, 10).SC = 1
        ' Base kg/m²-s. 1 kg/m²-s = 3600 kg/m²-h = 3.6 tonne/m²-h.
        U(5, 7, 0).SF = "g/m" & Chr(178) & " -h" : U(5, 7, 0).LF = "gram/square meter-hour" : U(5, 7, 0).SC = 3600000
        U(5, 7, 1).SF = "g/m" & Chr(178) & " -s" : U(5, 7, 1).LF = "gram/square meter-second" : U(5, 7, 1).SC = 1000
        U(5, 7, 2).SF = "kg/m" & Chr(178) & " -h" : U(5, 7, 2).LF = "kilogram/square meter-hour" : U(5, 7, 2).SC = 3600
        U(5, 7, 3).SF = "kg/m" & Chr(178) & " -s" : U(5, 7, 3).LF = "kilogram/square meter-second" : U(5, 7, 3).SC = 1
        ' 1 kg/m²-s is 2.2046 lb × 0.092903 m²/ft² × 3600 s/h = 737.34 lb/ft²-h.
        U(5, 7, 4).SF = "lb/ft" & Chr(178) & " -h" : U(5, 7, 4).LF = "pound/square foot-hour" : U(5, 7, 4).SC = 737.338117041078
        U(5, 7, 5).SF = "lb/ft" & Chr(178) & " -s" : U(5, 7, 5).LF = "pound/square foot-second" : U(5, 7, 5).SC = 0.20481614362252168
        U(5, 7, 6).SF = "oz/ft" & Chr(178) & " -h" : U(5, 7, 6).LF = "ounce/square foot-hour" : U(5, 7, 6).SC = 11797.409872657248
        U(5, 7, 7).SF = "oz/ft" & Chr(178) & " -s" : U(5, 7, 7).LF = "ounce/square foot-second" : U(5, 7, 7).SC = 3.277058297960347
        U(5, 7, 8).SF = "tonne/m" & Chr(178) & " -h" : U(5, 7, 8).LF = "tonne/square meter-hour" : U(5, 7, 8).SC = 3.6
        ' The 2000-pound ton gives 737.34 / 2000 = 0.36867 ton/ft²-h.
        U(5, 7, 9).SF = "ton/ft" & Chr(178) & " -h" : U(5, 7, 9).LF = "ton/square foot-hour" : U(5, 7, 9).SC = 0.36866905852053905
        U(5, 8, 0).SF = "kg/kg d. p." : U(5, 8, 0).LF = "kilogram water/kilogram dry product" : U(5, 8, 0).SC = 1
        U(5, 8, 1).SF = "kg/kg w. p." : U(5, 8, 1).LF = "kilogram water/kilogram wet product" : U(5, 8, 1).SC = 0.5
        U(5, 8, 2).SF = "% d. b." : U(5, 8, 2).LF = "percent dry basis" : U(5, 8, 2).SC = 100
        U(5, 8, 3).SF = "% w. b." : U(5, 8, 3).LF = "percent wet basis" : U(5, 8, 3).SC = 50
        U(5, 8, 4).SF = "% solids" : U(5, 8, 4).LF = "percent solids (consistency)" : U(5, 8, 4).SC = 50
        ' Heat and Mass Transfer power takes the twelve Electricity power rows by index.
        U(5, 9, 0).SF = U(1, 5, 0).SF : U(5, 9, 0).LF = U(1, 5, 0).LF : U(5, 9, 0).SC = U(1, 5, 0).SC
        U(5, 9, 1).SF = U(1, 5, 1).SF : U(5, 9, 1).LF = U(1, 5, 1).LF : U(5, 9, 1).SC = U(1, 5, 1).SC
        U(5, 9, 2).SF = U(1, 5, 2).SF : U(5, 9, 2).LF = U(1, 5, 2).LF : U(5, 9, 2).SC = U(1, 5, 2).SC
        U(5, 9, 3).SF = U(1, 5, 3).SF : U(5, 9, 3).LF = U(1, 5, 3).LF : U(5, 9, 3).SC = U(1, 5, 3).SC
        U(5, 9, 4).SF = U(1, 5, 4).SF : U(5, 9, 4).LF = U(1, 5, 4).LF : U(5, 9, 4).SC = U(1, 5, 4).SC
        U(5, 9, 5).SF = U(1, 5, 5).SF : U(5, 9, 5).LF = U(1, 5, 5).LF : U(5, 9, 5).SC = U(1, 5, 5).SC
        U(5, 9, 6).SF = U(1, 5, 6).SF : U(5, 9, 6).LF = U(1, 5, 6).LF : U(5, 9, 6).SC = U(1, 5, 6).SC
        U(5, 9, 7).SF = U(1, 5, 7).SF : U(5, 9, 7).LF = U(1, 5, 7).LF : U(5, 9, 7).SC = U(1, 5, 7).SC
        U(5, 9, 8).SF = U(1, 5, 8).SF : U(5, 9, 8).LF = U(1, 5, 8).LF : U(5, 9, 8).SC = U(1, 5, 8).SC
        U(5, 9, 9).SF = U(1, 5, 9).SF : U(5, 9, 9).LF = U(1, 5, 9).LF : U(5, 9, 9).SC = U(1, 5, 9).SC
        U(5, 9, 10).SF = U(1, 5, 10).SF : U(5, 9, 10).LF = U(1, 5, 10).LF : U(5, 9, 10).SC = U(1, 5, 10).SC
        U(5, 9, 11).SF = U(1, 5, 11).SF : U(5, 9, 11).LF = U(1, 5, 11).LF : U(5, 9, 11).SC = U(1, 5, 11).SC
        ' Base J/kg. 1 J/kg = 0.001 kJ/kg = 10^4 erg/g. Thermodynamics specific energy copies
        ' these eleven rows.
        U(5, 10, 0).SF = "Btu/lbm" : U(5, 10, 0).LF = "British thermal unit (It)/pound mass" : U(5, 10, 0).SC = 0.00042992258230842723
        U(5, 10, 1).SF = "cal/g" : U(5, 10, 1).LF = "calorie/gram" : U(5, 10, 1).SC = 0.0002390057361376673
        U(5, 10, 2).SF = "erg/g" : U(5, 10, 2).LF = "erg/gram" : U(5, 10, 2).SC = 10000
        ' 1 J/kg is 0.73756 ft-lbf per kg. With 0.45359 kg per lb, 0.73756 × 0.45359 = 0.33455
        ' ft-lbf/lbm.
        U(5, 10, 3).SF = "ft-lbf/lbm" : U(5, 10, 3).LF = "foot-pound force/pound mass" : U(5, 10, 3).SC = 0.33455257269043487
        U(5, 10, 4).SF = "J/g" : U(5, 10, 4).LF = "Joule/gram" : U(5, 10, 4).SC = 0.001
        U(5, 10, 5).SF = "J/kg" : U(5, 10, 5).LF = "Joule/kilogram" : U(5, 10, 5).SC = 1
        U(5, 10, 6).SF = "kcal/kg" : U(5, 10, 6).LF = "kilocalorie/kilogram" : U(5, 10, 6).SC = 0.0002390057361376673
        U(5, 10, 7).SF = "kJ/kg" : U(5, 10, 7).LF = "kilojoule/kilogram" : U(5, 10, 7).SC = 0.001
        U(5, 10, 8).SF = "kWh/kg" : U(5, 10, 8).LF = "kilowatt-hour/kilogram" : U(5, 10, 8).SC = 2.7777777777777776E-07
        U(5, 10, 9).SF = "quad/ton" : U(5, 10, 9).LF = "quad/ton" : U(5, 10, 9).SC = 8.598450698351556E-16
        ' A short ton is 907.18 kg and a U.S. therm 105,480,400 J. 1 J/kg is therefore 907.18 /
        ' 105,480,400 = 8.6 × 10^-6 therm/ton.
        U(5, 10, 10).SF = "therm/ton" : U(5, 10, 10).LF = "therm (U.S.)/ton" : U(5, 10, 10).SC = 8.60050492792974E-06
        ' Heat and Mass Transfer temperature keeps the °C, °F, K, °R order at indexes 0 to 3. It
        ' is converted through Tempscale and Tempoffset like the other absolute temperature lists.
        U(5, 11, 0).SF = Chr(176) & "C" : U(5, 11, 0).LF = "degree Celsius" : U(5, 11, 0).SC = 1
        U(5, 11, 1).SF = Chr(176) & "F" : U(5, 11, 1).LF = "degree Fahrenheit" : U(5, 11, 1).SC = 1.8
        U(5, 11, 2).SF = "K" : U(5, 11, 2).LF = "Kelvin" : U(5, 11, 2).SC = 1.0000000000001
        U(5, 11, 3).SF = Chr(176) & "R" : U(5, 11, 3).LF = "degree Rankine" : U(5, 11, 3).SC = 1.8
        ' Temperature interval follows Chemistry's difference list: °C carries 1.0000000000001 and
        ' K the exact 1.
        U(5, 12, 0).SF = Chr(176) & "C" : U(5, 12, 0).LF = "degree Celsius" : U(5, 12, 0).SC = 1.0000000000001
        U(5, 12, 1).SF = Chr(176) & "F" : U(5, 12, 1).LF = "degree Fahrenheit" : U(5, 12, 1).SC = 1.8
        U(5, 12, 2).SF = "K" : U(5, 12, 2).LF = "Kelvin" : U(5, 12, 2).SC = 1
        U(5, 12, 3).SF = Chr(176) & "R" : U(5, 12, 3).LF = "degree Rankine" : U(5, 12, 3).SC = 1.8


        ' Base Watt. kcal/h is 3600 / 4184 = 0.8604.
        U(6, 0, 0).SF = "Btu/h" : U(6, 0, 0).LF = "British thermal unit/hour" : U(6, 0, 0).SC = 3.412141633127942
        U(6, 0, 1).SF = "Btu/min" : U(6, 0, 1).LF = "British thermal unit/minute" : U(6, 0, 1).SC = 0.05686902721879904
        U(6, 0, 2).SF = "cal/s" : U(6, 0, 2).LF = "calorie/second" : U(6, 0, 2).SC = 0.2390057361376673
        ' 1 W is 0.239 cal/s, and per hour that is 0.239 × 3600 = 860.42 cal/h.
        U(6, 0, 3).SF = "cal/h" : U(6, 0, 3).LF = "calorie/hour" : U(6, 0, 3).SC = 860.4206500956022
        U(6, 0, 4).SF = "kcal/h" : U(6, 0, 4).LF = "kilocalorie/hour" : U(6, 0, 4).SC = 0.8604206500956023
        ' The factor 0.010748 kg of ice per hour for one watt corresponds to 3600 J / 0.010748 =
        ' 334,945 J per kilogram of ice.
        U(6, 0, 5).SF = "kg-ice/h" : U(6, 0, 5).LF = "kilogram ice/hour" : U(6, 0, 5).SC = 0.010748066059100158
        U(6, 0, 6).SF = "kW" : U(6, 0, 6).LF = "kilowatt" : U(6, 0, 6).SC = 0.001
        ' The pound row is the kilogram one times 2.2046: 0.010748 × 2.2046 = 0.023695 lb-ice/h.
        U(6, 0, 7).SF = "lb-ice/h" : U(6, 0, 7).LF = "pound ice/hour" : U(6, 0, 7).SC = 0.023695428007832926
        U(6, 0, 8).SF = "MMBtu/h" : U(6, 0, 8).LF = "million British thermal unit/hour" : U(6, 0, 8).SC = 3.412141633127942E-06
        U(6, 0, 9).SF = "ton" : U(6, 0, 9).LF = "ton refrigeration" : U(6, 0, 9).SC = 0.00028434513609399515
        U(6, 0, 10).SF = "W" : U(6, 0, 10).LF = "Watt" : U(6, 0, 10).SC = 1
        ' Base °C-d. Accumulated degree-time scales linearly with no offset. 1 °C-d = 24 °C-h =
        ' 1.8 °F-d = 43.2 °F-h. Month and year rows assume 365 days, so per year is 1/365 =
        ' 0.00274 and per month is 12/365 = 0.03288.
        U(6, 1, 0).SF = "°C-d" : U(6, 1, 0).LF = "degree Celsius-day" : U(6, 1, 0).SC = 1
        U(6, 1, 1).SF = "°C-h" : U(6, 1, 1).LF = "degree Celsius-hour" : U(6, 1, 1).SC = 24
        U(6, 1, 2).SF = "°C-mo" : U(6, 1, 2).LF = "degree Celsius-month" : U(6, 1, 2).SC = 0.03287671232876712
        U(6, 1, 3).SF = "°C-yr" : U(6, 1, 3).LF = "degree Celsius-year" : U(6, 1, 3).SC = 0.0027397260273972603
        U(6, 1, 4).SF = "°F-d" : U(6, 1, 4).LF = "degree Fahrenheit-day" : U(6, 1, 4).SC = 1.8
        U(6, 1, 5).SF = "°F-h" : U(6, 1, 5).LF = "degree Fahrenheit-hour" : U(6, 1, 5).SC = 43.2
        ' Fahrenheit degree-months combine the 1.8 degree ratio with 12/365: 1.8 × 0.03288 =
        ' 0.05918.
        U(6, 1, 6).SF = "°F-mo" : U(6, 1, 6).LF = "degree Fahrenheit-month" : U(6, 1, 6).SC = 0.05917808219178082
        U(6, 1, 7).SF = "°F-yr" : U(6, 1, 7).LF = "degree Fahrenheit-year" : U(6, 1, 7).SC = 0.004931506849315068
        ' Base Joule. This is a separate HVAC list that adds therm rows at indexes 10 and 11.
        U(6, 2, 0).SF = "Btu (It)" : U(6, 2, 0).LF = "British thermal unit (international)" : U(6, 2, 0).SC = 0.0009478171203133172
        U(6, 2, 1).SF = "cal (It)" : U(6, 2, 1).LF = "calorie" : U(6, 2, 1).SC = 0.2390057361376673
        U(6, 2, 2).SF = "erg" : U(6, 2, 2).LF = "erg (dyne-centimeter)" : U(6, 2, 2).SC = 10000000
        U(6, 2, 3).SF = "ft-lbf" : U(6, 2, 3).LF = "foot-pound force" : U(6, 2, 3).SC = 0.7375621211696556
        U(6, 2, 4).SF = "hp-h" : U(6, 2, 4).LF = "horsepower-hour" : U(6, 2, 4).SC = 3.71508847E-07
        U(6, 2, 5).SF = "J" : U(6, 2, 5).LF = "Joule" : U(6, 2, 5).SC = 1
        U(6, 2, 6).SF = "kcal (Th)" : U(6, 2, 6).LF = "kilocalorie" : U(6, 2, 6).SC = 0.0002390057361376673
        U(6, 2, 7).SF = "kJ" : U(6, 2, 7).LF = "kilojoule" : U(6, 2, 7).SC = 0.001
        U(6, 2, 8).SF = "kWh" : U(6, 2, 8).LF = "kilowatt-hour" : U(6, 2, 8).SC = 2.7777777777777776E-07
        U(6, 2, 9).SF = "quad" : U(6, 2, 9).LF = "quadrillion British thermal unit (It)" : U(6, 2, 9).SC = 9.478169879134378E-19
        ' The EC therm is 105,506,000 J and the U.S. therm is 105,480,400 J. That gives 1 /
        ' 105,506,000 = 9.4781 × 10^-9 and 1 / 105,480,400 = 9.4804 × 10^-9.
        U(6, 2, 10).SF = "therm (EC)" : U(6, 2, 10).LF = "therm (EC)" : U(6, 2, 10).SC = 9.478133944988911E-09
        U(6, 2, 11).SF = "therm (U.S.)" : U(6, 2, 11).LF = "therm (U.S.)" : U(6, 2, 11).SC = 9.480434279733487E-09
        U(6, 2, 12).SF = "W-h" : U(6, 2, 12).LF = "Watt-hour" : U(6, 2, 12).SC = 0.0002777777777777778
        ' Base J/kg. Per-tonne rows are 1000 times the per-kg ones.
        U(6, 3, 0).SF = "Btu/lb" : U(6, 3, 0).LF = "British thermal unit/pound" : U(6, 3, 0).SC = 0.0004299225823084272
        U(6, 3, 1).SF = "J/kg" : U(6, 3, 1).LF = "Joule/kilogram" : U(6, 3, 1).SC = 1
        U(6, 3, 2).SF = "kcal/kg" : U(6, 3, 2).LF = "kilocalorie/kilogram" : U(6, 3, 2).SC = 0.0002390057361376673
        U(6, 3, 3).SF = "kcal/tonne" : U(6, 3, 3).LF = "kilocalorie/tonne" : U(6, 3, 3).SC = 0.2390057361376673
        U(6, 3, 4).SF = "kJ/kg" : U(6, 3, 4).LF = "kilojoule/kilogram" : U(6, 3, 4).SC = 0.001
        U(6, 3, 5).SF = "kWh/kg" : U(6, 3, 5).LF = "kilowatt-hour/kilogram" : U(6, 3, 5).SC = 2.7777777777777776E-07
        U(6, 3, 6).SF = "kWh/tonne" : U(6, 3, 6).LF = "kilowatt-hour/tonne" : U(6, 3, 6).SC = 0.0002777777777777778
        U(6, 3, 7).SF = "MJ/tonne" : U(6, 3, 7).LF = "megajoule/tonne" : U(6, 3, 7).SC = 0.001
        ' The short ton of 907.18 kg and 1.055 × 10^9 J per MMBtu give 907.18 / 1.055e9 = 8.598 ×
        ' 10^-7. This matches the Environment row.
        U(6, 3, 8).SF = "MMBtu/ton" : U(6, 3, 8).LF = "million Btu/ton" : U(6, 3, 8).SC = 8.598451646168543E-07
        U(6, 3, 9).SF = "Wh/kg" : U(6, 3, 9).LF = "Watt-hour/kilogram" : U(6, 3, 9).SC = 0.0002777777777777778
        ' Base J/m³, so 1 J/m³ = 0.001 J/l.
        U(6, 4, 0).SF = "Btu/ft" & Chr(179) : U(6, 4, 0).LF = "British thermal unit/cubic foot" : U(6, 4, 0).SC = 2.6839191474185054E-05
        U(6, 4, 1).SF = "J/l" : U(6, 4, 1).LF = "Joule/liter" : U(6, 4, 1).SC = 0.001
        U(6, 4, 2).SF = "J/m" & Chr(179) : U(6, 4, 2).LF = "Joule/cubic meter" : U(6, 4, 2).SC = 1
        U(6, 4, 3).SF = "kcal/l" : U(6, 4, 3).LF = "kilocalorie/liter" : U(6, 4, 3).SC = 2.3900573613766727E-07
        U(6, 4, 4).SF = "kcal/m" & Chr(179) : U(6, 4, 4).LF = "kilocalorie/cubic meter" : U(6, 4, 4).SC = 0.0002390057361376673
        U(6, 4, 5).SF = "kJ/l" : U(6, 4, 5).LF = "kilojoule/liter" : U(6, 4, 5).SC = 0.000001
        U(6, 4, 6).SF = "kJ/m" & Chr(179) : U(6, 4, 6).LF = "kilojoule/cubic meter" : U(6, 4, 6).SC = 0.001
        U(6, 4, 7).SF = "MMBtu/ft" & Chr(179) : U(6, 4, 7).LF = "million Btu/cubic foot" : U(6, 4, 7).SC = 2.6839191474185053E-11
        U(6, 4, 8).SF = "Wh/l" : U(6, 4, 8).LF = "Watt-hour/liter" : U(6, 4, 8).SC = 2.7777777777777776E-07
        ' Base Watt, so 1 W = 0.001 kW = 3.412 Btu/h.
        U(6, 5, 0).SF = "Btu/h" : U(6, 5, 0).LF = "British thermal unit/hour" : U(6, 5, 0).SC = 3.4121416331279417
        U(6, 5, 1).SF = "Btu/min" : U(6, 5, 1).LF = "British thermal unit/minute" : U(6, 5, 1).SC = 0.05686902721879903
        U(6, 5, 2).SF = "Btu/s" : U(6, 5, 2).LF = "British thermal unit/second" : U(6, 5, 2).SC = 0.0009478171203133172
        U(6, 5, 3).SF = "hp (U.K.)" : U(6, 5, 3).LF = "horsepower (U. K.)" : U(6, 5, 3).SC = 0.001341021858656296
        U(6, 5, 4).SF = "kW" : U(6, 5, 4).LF = "kilowatt" : U(6, 5, 4).SC = 0.001
        ' A million Btu per hour is 10^6 times a Btu per hour: 3.41214 / 10^6 = 3.41214 × 10^-6.
        U(6, 5, 5).SF = "MMBtu/h" : U(6, 5, 5).LF = "million British thermal unit/hour" : U(6, 5, 5).SC = 3.412141633127942E-06
        U(6, 5, 6).SF = "MW" : U(6, 5, 6).LF = "megawatt" : U(6, 5, 6).SC = 0.000001
        U(6, 5, 7).SF = "W" : U(6, 5, 7).LF = "Watt" : U(6, 5, 7).SC = 1
        ' Base g/kg. 1 g/kg = 0.001 kg/kg. A pound holds 7000 grains, so 0.001 × 7000 = 7
        ' grain/lb, and 16 ounces to the pound gives 0.016 oz/lb.
        U(6, 6, 0).SF = "g/g" : U(6, 6, 0).LF = "gram/gram" : U(6, 6, 0).SC = 0.001
        U(6, 6, 1).SF = "g/kg" : U(6, 6, 1).LF = "gram/kilogram" : U(6, 6, 1).SC = 1
        U(6, 6, 2).SF = "grain/lbm" : U(6, 6, 2).LF = "grain/pound" : U(6, 6, 2).SC = 7
        U(6, 6, 3).SF = "oz/lbm" : U(6, 6, 3).LF = "ounce/pound" : U(6, 6, 3).SC = 0.016
        U(6, 6, 4).SF = "lbm/lbm" : U(6, 6, 4).LF = "pound/pound" : U(6, 6, 4).SC = 0.001
        ' HVAC mass flow rate reuses the Chemistry mass reaction rate rows, base kg/s.
        For Unitindex = 0 To 11
            U(6, 7, Unitindex).SF = U(0, 1, Unitindex).SF : U(6, 7, Unitindex).LF = U(0, 1, Unitindex).LF : U(6, 7, Unitindex).SC = U(0, 1, Unitindex).SC
        Next
        ' Base m²-°C/W. Thermal resistance is the inverse of conductance, so these factors are the
        ' reciprocals of the U-value ones. For example, 5.678 here pairs with 0.1761 for
        ' Btu/h-ft²-°F.
        U(6, 8, 0).SF = "ft² -°F-h/Btu" : U(6, 8, 0).LF = "square foot-degree Fahrenheit-hour/British thermal unit" : U(6, 8, 0).SC = 5.678263341266617
        ' Switching from hours to seconds in the numerator multiplies by 3600: 5.67826 × 3600 =
        ' 20,441.7.
        U(6, 8, 1).SF = "ft² -°F-s/Btu" : U(6, 8, 1).LF = "square foot-degree Fahrenheit-second/British thermal unit" : U(6, 8, 1).SC = 20441.748028559825
        ' 1 m²-°C/W is 10^4 cm²-°C-s per joule. With 4.184 J per calorie, 10^4 × 4.184 = 41,840
        ' cm²-°C-s/cal.
        U(6, 8, 2).SF = "cm² -°C-s/cal" : U(6, 8, 2).LF = "square centimeter-degree Celsius-second/calorie" : U(6, 8, 2).SC = 41840
        ' 1 m²-°C/W is 1 m²-°C-s/J. Expressed in hours and kilocalories that is 4184 / 3600 =
        ' 1.1622 m²-°C-h/kcal.
        U(6, 8, 3).SF = "m² -°C-h/kcal" : U(6, 8, 3).LF = "square meter-degree Celsius-hour/kilocalorie" : U(6, 8, 3).SC = 1.1622222222222223
        U(6, 8, 4).SF = "m² -°C/kW" : U(6, 8, 4).LF = "square meter-degree Celsius/kilowatt" : U(6, 8, 4).SC = 1000
        U(6, 8, 5).SF = "cm² -°C/W" : U(6, 8, 5).LF = "square centimeter-degree Celsius/Watt" : U(6, 8, 5).SC = 10000
        U(6, 8, 6).SF = "m² -°C/W" : U(6, 8, 6).LF = "square meter-degree Celsius/Watt" : U(6, 8, 6).SC = 1
        ' HVAC temperature follows the same four-scale order, so Tempscale and Tempoffset apply to
        ' it without remapping.
        U(6, 9, 0).SF = Chr(176) & "C" : U(6, 9, 0).LF = "degree Celsius" : U(6, 9, 0).SC = 1
        U(6, 9, 1).SF = Chr(176) & "F" : U(6, 9, 1).LF = "degree Fahrenheit" : U(6, 9, 1).SC = 1.8
        U(6, 9, 2).SF = "K" : U(6, 9, 2).LF = "Kelvin" : U(6, 9, 2).SC = 1.0000000000001
        U(6, 9, 3).SF = Chr(176) & "R" : U(6, 9, 3).LF = "degree Rankine" : U(6, 9, 3).SC = 1.8
        ' Base W/m²-°C, so 1 W/m²-°C = 0.1761 Btu/h-ft²-°F. Kelvin and Celsius degrees are equal
        ' in size, so these match the heat transfer coefficient factors.
        U(6, 10, 0).SF = "Btu/h-ft²-°F" : U(6, 10, 0).LF = "British thermal unit/hour-square foot-degree Fahrenheit" : U(6, 10, 0).SC = 0.17611018367755657
        ' Per second instead of per hour divides by 3600: 0.17611 / 3600 = 4.892 × 10^-5.
        U(6, 10, 1).SF = "Btu/s-ft²-°F" : U(6, 10, 1).LF = "British thermal unit/second-square foot-degree Fahrenheit" : U(6, 10, 1).SC = 4.891949546598793E-05
        U(6, 10, 2).SF = "cal/s-cm²-°C" : U(6, 10, 2).LF = "calorie/second-square centimeter-degree Celsius" : U(6, 10, 2).SC = 2.390057361376673E-05
        U(6, 10, 3).SF = "kcal/h-m²-°C" : U(6, 10, 3).LF = "kilocalorie/hour-square meter-degree Celsius" : U(6, 10, 3).SC = 0.8604206500956023
        U(6, 10, 4).SF = "kW/m²-°C" : U(6, 10, 4).LF = "kilowatt/square meter-degree Celsius" : U(6, 10, 4).SC = 0.001
        U(6, 10, 5).SF = "W/cm²-°C" : U(6, 10, 5).LF = "Watt/square centimeter-degree Celsius" : U(6, 10, 5).SC = 0.0001
        U(6, 10, 6).SF = "W/m²-°C" : U(6, 10, 6).LF = "Watt/square meter-degree Celsius" : U(6, 10, 6).SC = 1
        ' HVAC volume flow rate takes the twelve m³/s-based Fluid Mechanics rows.
        For Unitindex = 0 To 11
            U(6, 11, Unitindex).SF = U(4, 9, Unitindex).SF : U(6, 11, Unitindex).LF = U(4, 9, Unitindex).LF : U(6, 11, Unitindex).SC = U(4, 9, Unitindex).SC
        Next

        ' Base lux. A lux is one lumen per square metre and a foot-candle one lumen per square
        ' foot, so 1 lx = 0.0929 fc.
        U(7, 0, 0).SF = "cd-sr/m" & Chr(178) : U(7, 0, 0).LF = "candela steradian/square meter " : U(7, 0, 0).SC = 1.00000000000001
        U(7, 0, 1).SF = "fc" : U(7, 0, 1).LF = "footcandle" : U(7, 0, 1).SC = 0.09290304
        U(7, 0, 2).SF = "klx" : U(7, 0, 2).LF = "kilolux" : U(7, 0, 2).SC = 0.001
        U(7, 0, 3).SF = "lm/ft" & Chr(178) : U(7, 0, 3).LF = "lumen/square foot" : U(7, 0, 3).SC = 0.09290304
        U(7, 0, 4).SF = "lm/m" & Chr(178) : U(7, 0, 4).LF = "lumen/square meter " : U(7, 0, 4).SC = 1.00000000000001
        U(7, 0, 5).SF = "lx" : U(7, 0, 5).LF = "lux" : U(7, 0, 5).SC = 1
        ' A phot is one lumen per square centimetre, which is 10^4 lx, so 1 lx = 0.0001 ph.
        U(7, 0, 6).SF = "ph" : U(7, 0, 6).LF = "phot" : U(7, 0, 6).SC = 0.0001
        ' Base W/m². 1 W/m² = 0.001 kW/m² = 0.0929 W/ft².
        U(7, 1, 0).SF = "kW/ft" & Chr(178) : U(7, 1, 0).LF = "kilowatt/square foot" : U(7, 1, 0).SC = 0.00009290304
        U(7, 1, 1).SF = "kW/in" & Chr(178) : U(7, 1, 1).LF = "kilowatt/square inch" : U(7, 1, 1).SC = 0.00000064516
        U(7, 1, 2).SF = "kW/m" & Chr(178) : U(7, 1, 2).LF = "kilowatt/square meter" : U(7, 1, 2).SC = 0.001
        U(7, 1, 3).SF = "W/cm" & Chr(178) : U(7, 1, 3).LF = "Watt/square centimeter" : U(7, 1, 3).SC = 0.0001
        U(7, 1, 4).SF = "W/ft" & Chr(178) : U(7, 1, 4).LF = "Watt/square foot" : U(7, 1, 4).SC = 0.09290304
        U(7, 1, 5).SF = "W/in" & Chr(178) : U(7, 1, 5).LF = "Watt/square inch" : U(7, 1, 5).SC = 0.0006451600000000001
        U(7, 1, 6).SF = "W/m" & Chr(178) : U(7, 1, 6).LF = "Watt/square meter" : U(7, 1, 6).SC = 1
        ' Base cd/m². A lambert is 1/π cd/cm², so 1 cd/m² = π × 10^-4 = 0.000314 L.
        U(7, 2, 0).SF = "cd/cm" & Chr(178) : U(7, 2, 0).LF = "candela/square centimeter" : U(7, 2, 0).SC = 0.0001
        U(7, 2, 1).SF = "cd/ft" & Chr(178) : U(7, 2, 1).LF = "candela/square foot" : U(7, 2, 1).SC = 0.09290304
        U(7, 2, 2).SF = "cd/in" & Chr(178) : U(7, 2, 2).LF = "candela/square inch" : U(7, 2, 2).SC = 0.0006451600000000001
        U(7, 2, 3).SF = "cd/m" & Chr(178) : U(7, 2, 3).LF = "candela/square meter" : U(7, 2, 3).SC = 1
        ' A footlambert is 1/π cd/ft², so 1 cd/m² = 0.092903 × π = 0.29186 fL.
        U(7, 2, 4).SF = "fL" : U(7, 2, 4).LF = "footlambert" : U(7, 2, 4).SC = 0.29186351644753067
        U(7, 2, 5).SF = "kcd/m" & Chr(178) : U(7, 2, 5).LF = "kilocandela/square meter" : U(7, 2, 5).SC = 0.001
        U(7, 2, 6).SF = "L" : U(7, 2, 6).LF = "Lambert" : U(7, 2, 6).SC = 0.0003141592653589793
        U(7, 2, 7).SF = "nt" : U(7, 2, 7).LF = "nit" : U(7, 2, 7).SC = 1.000000000001
        U(7, 2, 8).SF = "sb" : U(7, 2, 8).LF = "stilb" : U(7, 2, 8).SC = 0.0001
        ' Base lumen.
        U(7, 3, 0).SF = "cd-sr" : U(7, 3, 0).LF = "candela-steradian" : U(7, 3, 0).SC = 1.000000000001
        ' The lumen and candela-steradian are the same size. The candela-steradian carries
        ' 1.000000000001, next to the exact 1 of lm.
        U(7, 3, 1).SF = "lm" : U(7, 3, 1).LF = "lumen" : U(7, 3, 1).SC = 1
        ' Base candela, so 1 cd = 1000 mcd.
        U(7, 4, 0).SF = "cd" : U(7, 4, 0).LF = "candela" : U(7, 4, 0).SC = 1
        ' A Hefner candle is 0.903 cd, so 1 cd = 1 / 0.903 = 1.1074 HK.
        U(7, 4, 1).SF = "HK" : U(7, 4, 1).LF = "Hefner Kerze" : U(7, 4, 1).SC = 1.10741971207087
        U(7, 4, 2).SF = "lm/sr" : U(7, 4, 2).LF = "lumen/steradian" : U(7, 4, 2).SC = 1.000000000001
        U(7, 4, 3).SF = Chr(181) & "cd" : U(7, 4, 3).LF = "microcandela" : U(7, 4, 3).SC = 1000000
        U(7, 4, 4).SF = "mcd" : U(7, 4, 4).LF = "millicandela" : U(7, 4, 4).SC = 1000

        ' Base Henry. An abhenry is 10^-9 H, so 1 H = 10^9 abhenry.
        U(8, 0, 0).SF = "Abhy" : U(8, 0, 0).LF = "Abhenry" : U(8, 0, 0).SC = 1000000000
        U(8, 0, 1).SF = "Hy" : U(8, 0, 1).LF = "Henry" : U(8, 0, 1).SC = 1
        U(8, 0, 2).SF = "mhy" : U(8, 0, 2).LF = "millihenry" : U(8, 0, 2).SC = 1000
        U(8, 0, 3).SF = Chr(181) & "hy" : U(8, 0, 3).LF = "microhenry" : U(8, 0, 3).SC = 1000000
        ' The stathenry factor 1.11265 × 10^-12 is the same number as the statohm factor.
        U(8, 0, 4).SF = "Sthy" : U(8, 0, 4).LF = "stathenry" : U(8, 0, 4).SC = 1.1126500297300087E-12
        U(8, 0, 5).SF = "Wb/A" : U(8, 0, 5).LF = "Weber/Ampere" : U(8, 0, 5).SC = 1.000000000001
        ' Base A/m. An oersted is 1000/(4π) A/m, so 1 A/m = 4π/1000 = 0.012566 Oe.
        U(8, 1, 0).SF = "A/m" : U(8, 1, 0).LF = "Ampere/meter" : U(8, 1, 0).SC = 1
        U(8, 1, 1).SF = "At/m" : U(8, 1, 1).LF = "Ampere-turn/meter" : U(8, 1, 1).SC = 1.000000000001
        U(8, 1, 2).SF = "kA/m" : U(8, 1, 2).LF = "kiloampere/meter" : U(8, 1, 2).SC = 0.001
        U(8, 1, 3).SF = "Oe" : U(8, 1, 3).LF = "Oersted" : U(8, 1, 3).SC = 0.012566370614359173
        ' Base Weber. 1 Wb = 10^8 maxwells = 10^8 lines.
        U(8, 2, 0).SF = "kli" : U(8, 2, 0).LF = "kiloline" : U(8, 2, 0).SC = 100000
        U(8, 2, 1).SF = "li" : U(8, 2, 1).LF = "line" : U(8, 2, 1).SC = 100000000
        U(8, 2, 2).SF = "Ma" : U(8, 2, 2).LF = "Maxwell" : U(8, 2, 2).SC = 100000000
        ' A megaline is 10^6 lines and a kiloline 10^3. With 10^8 lines per weber, that gives 100
        ' and 100,000.
        U(8, 2, 3).SF = "Mli" : U(8, 2, 3).LF = "megaline" : U(8, 2, 3).SC = 100
        U(8, 2, 4).SF = "Ta-m" & Chr(178) : U(8, 2, 4).LF = "Tesla-meter squared" : U(8, 2, 4).SC = 1.000000000001
        ' A unit pole carries 4π × 10^-8 Wb, so 1 Wb = 10^8 / (4π) = 7,957,747.5 unit poles.
        U(8, 2, 5).SF = "unit pole" : U(8, 2, 5).LF = "unit pole" : U(8, 2, 5).SC = 7957747.543642277
        U(8, 2, 6).SF = "V-s" : U(8, 2, 6).LF = "Volt-second" : U(8, 2, 6).SC = 1.000000000001
        U(8, 2, 7).SF = "Wb" : U(8, 2, 7).LF = "Weber" : U(8, 2, 7).SC = 1
        ' Base Tesla. 1 T = 10^4 gauss = 10^9 gamma.
        U(8, 3, 0).SF = "gamma" : U(8, 3, 0).LF = "gamma" : U(8, 3, 0).SC = 1000000000
        U(8, 3, 1).SF = "Gauss" : U(8, 3, 1).LF = "Gauss" : U(8, 3, 1).SC = 10000
        U(8, 3, 2).SF = "Gi/cm" : U(8, 3, 2).LF = "Gilbert/centimeter" : U(8, 3, 2).SC = 10000
        U(8, 3, 3).SF = "li/cm" & Chr(178) : U(8, 3, 3).LF = "line/square centimeter" : U(8, 3, 3).SC = 10000
        ' 1 T is 10^8 lines per square metre. A square inch is 6.4516 × 10^-4 m², so 1 T = 64,516
        ' lines/in².
        U(8, 3, 4).SF = "li/in" & Chr(178) : U(8, 3, 4).LF = "line/square inch" : U(8, 3, 4).SC = 64516
        U(8, 3, 5).SF = "Ta" : U(8, 3, 5).LF = "Tesla" : U(8, 3, 5).SC = 1
        U(8, 3, 6).SF = "Wb/m" & Chr(178) : U(8, 3, 6).LF = "Weber/square meter" : U(8, 3, 6).SC = 1.000000000001
        ' Base ampere. 1 A = 4π/10 = 1.2566 gilberts.
        U(8, 4, 0).SF = "A" : U(8, 4, 0).LF = "Ampere" : U(8, 4, 0).SC = 1
        ' An abampere-turn is 10 ampere-turns, so 1 A = 0.1 Aba-t. This follows the abampere row
        ' under Electricity current.
        U(8, 4, 1).SF = "Aba-t" : U(8, 4, 1).LF = "Abampere-turn" : U(8, 4, 1).SC = 0.1
        U(8, 4, 2).SF = "A-t" : U(8, 4, 2).LF = "Ampere-turn" : U(8, 4, 2).SC = 1.000000000001
        U(8, 4, 3).SF = "Gi" : U(8, 4, 3).LF = "Gilbert" : U(8, 4, 3).SC = 1.256637085848545
        U(8, 4, 4).SF = "kA-t" : U(8, 4, 4).LF = "kiloampere-turn" : U(8, 4, 4).SC = 0.001
        U(8, 4, 5).SF = "ma-t" : U(8, 4, 5).LF = "milliampere-turn" : U(8, 4, 5).SC = 1000

        ' Base degree. 1° = π/180 = 0.01745 rad = 60 minutes = 3600 seconds of arc. 400 gon and
        ' 6400 mil per turn give 400/360 and 6400/360.
        U(9, 0, 0).SF = "deg" : U(9, 0, 0).LF = "degree" : U(9, 0, 0).SC = 1
        U(9, 0, 1).SF = "gon" : U(9, 0, 1).LF = "gon" : U(9, 0, 1).SC = 1.1111111111111112
        U(9, 0, 2).SF = "mil" : U(9, 0, 2).LF = "mil" : U(9, 0, 2).SC = 17.77777777777778
        U(9, 0, 3).SF = "min" : U(9, 0, 3).LF = "minute" : U(9, 0, 3).SC = 60
        ' A quadrant is 90° and a revolution 360°. 1° is therefore 1/90 = 0.0111 quadrant and
        ' 1/360 = 0.00278 rev.
        U(9, 0, 4).SF = "quad" : U(9, 0, 4).LF = "quadrant" : U(9, 0, 4).SC = 0.011111111111111112
        U(9, 0, 5).SF = "rad" : U(9, 0, 5).LF = "radian" : U(9, 0, 5).SC = 0.017453292519943295
        U(9, 0, 6).SF = "rev" : U(9, 0, 6).LF = "revolution" : U(9, 0, 6).SC = 0.002777777777777778
        U(9, 0, 7).SF = "s" : U(9, 0, 7).LF = "second" : U(9, 0, 7).SC = 3600
        ' Base byte. Decimal prefixes step by 1000 and binary ones by 1024, so 1 B = 1/1024 =
        ' 0.0009765625 KiB. A byte is 8 bits and 2 nibbles.
        U(9, 1, 0).SF = "bit" : U(9, 1, 0).LF = "bit (binary digit)" : U(9, 1, 0).SC = 8
        U(9, 1, 1).SF = "B" : U(9, 1, 1).LF = "byte" : U(9, 1, 1).SC = 1
        U(9, 1, 2).SF = "kB" : U(9, 1, 2).LF = "kilobyte" : U(9, 1, 2).SC = 0.001
        U(9, 1, 3).SF = "KiB" : U(9, 1, 3).LF = "kibibyte" : U(9, 1, 3).SC = 0.0009765625
        U(9, 1, 4).SF = "MB" : U(9, 1, 4).LF = "megabyte" : U(9, 1, 4).SC = 0.000001
        ' Binary prefixes compound by 1024: mebibyte 1/1024² = 9.537 × 10^-7 and gibibyte 1/1024³
        ' = 9.313 × 10^-10.
        U(9, 1, 5).SF = "MeB" : U(9, 1, 5).LF = "mebibyte" : U(9, 1, 5).SC = 9.5367431640625E-07
        U(9, 1, 6).SF = "GB" : U(9, 1, 6).LF = "gigabyte" : U(9, 1, 6).SC = 0.000000001
        U(9, 1, 7).SF = "GiB" : U(9, 1, 7).LF = "gibibyte" : U(9, 1, 7).SC = 9.313225746154785E-10
        U(9, 1, 8).SF = "nibble" : U(9, 1, 8).LF = "nibble" : U(9, 1, 8).SC = 2
        ' Base bit/s. Binary prefixes step by 1024, so 1 bit/s = 1/1024 kibit/s.
        U(9, 2, 0).SF = "bit/s" : U(9, 2, 0).LF = "bit/second" : U(9, 2, 0).SC = 1
        U(9, 2, 1).SF = "kbit/s" : U(9, 2, 1).LF = "kilobit/second" : U(9, 2, 1).SC = 0.001
        U(9, 2, 2).SF = "kibit/s" : U(9, 2, 2).LF = "kibibit/second" : U(9, 2, 2).SC = 0.0009765625
        U(9, 2, 3).SF = "Mbit/s" : U(9, 2, 3).LF = "megabit/second" : U(9, 2, 3).SC = 0.000001
        U(9, 2, 4).SF = "Mibit/s" : U(9, 2, 4).LF = "mebibit/second" : U(9, 2, 4).SC = 9.5367431640625E-07
        U(9, 2, 5).SF = "GBit/s" : U(9, 2, 5).LF = "gigabit/second" : U(9, 2, 5).SC = 0.000000001
        ' Decimal and binary giga prefixes differ by (1024/1000)³ ≈ 1.074, so 1 GiBit/s = 1.074
        ' GBit/s.
        U(9, 2, 6).SF = "GiBit/s" : U(9, 2, 6).LF = "gibibit/second" : U(9, 2, 6).SC = 9.313225746154785E-10
        ' Base is the bare unit at index 11. Each factor is how many of the prefixed unit make one
        ' plain unit: kilo 0.001, milli 1000.
        U(9, 3, 0).SF = "centi" : U(9, 3, 0).LF = "(hundredth)" : U(9, 3, 0).SC = 100
        ' Deca makes one plain unit 0.1 of itself. 5 (unit) to deca gives 5 × 0.1 / 1 = 0.5.
        U(9, 3, 1).SF = "deca" : U(9, 3, 1).LF = "(ten)" : U(9, 3, 1).SC = 0.1
        U(9, 3, 2).SF = "deci" : U(9, 3, 2).LF = "(tenth)" : U(9, 3, 2).SC = 10
        U(9, 3, 3).SF = "giga" : U(9, 3, 3).LF = "(billion)" : U(9, 3, 3).SC = 0.000000001
        U(9, 3, 4).SF = "hecto" : U(9, 3, 4).LF = "(hundred)" : U(9, 3, 4).SC = 0.01
        U(9, 3, 5).SF = "kilo" : U(9, 3, 5).LF = "(thousand)" : U(9, 3, 5).SC = 0.001
        U(9, 3, 6).SF = "mega" : U(9, 3, 6).LF = "(million)" : U(9, 3, 6).SC = 0.000001
        U(9, 3, 7).SF = "micro" : U(9, 3, 7).LF = "(millionth)" : U(9, 3, 7).SC = 1000000
        U(9, 3, 8).SF = "milli" : U(9, 3, 8).LF = "(thousandth)" : U(9, 3, 8).SC = 1000
        U(9, 3, 9).SF = "nano" : U(9, 3, 9).LF = "(billionth)" : U(9, 3, 9).SC = 1000000000
        U(9, 3, 10).SF = "pico" : U(9, 3, 10).LF = "(1E-12th)" : U(9, 3, 10).SC = 1000000000000
        U(9, 3, 11).SF = "(unit)" : U(9, 3, 11).LF = "(one)" : U(9, 3, 11).SC = 1
        ' Base steradian. A sphere is 4π sr, so 1 sr = 1/(4π) = 0.0796 sphere. A square degree is
        ' (π/180)² sr, giving (180/π)² = 3282.8.
        U(9, 4, 0).SF = "deg" & Chr(178) : U(9, 4, 0).LF = "square degree" : U(9, 4, 0).SC = 3282.806350011744
        ' A hemisphere is 2π sr, so 1 sr = 1 / (2π) = 0.15915 hemisphere.
        U(9, 4, 1).SF = "hsph" : U(9, 4, 1).LF = "hemisphere" : U(9, 4, 1).SC = 0.15915494309189535
        U(9, 4, 2).SF = "msr" : U(9, 4, 2).LF = "millisteradian" : U(9, 4, 2).SC = 1000
        U(9, 4, 3).SF = Chr(181) & "sr" : U(9, 4, 3).LF = "microsteradian" : U(9, 4, 3).SC = 1000000
        U(9, 4, 4).SF = "sph" : U(9, 4, 4).LF = "sphere" : U(9, 4, 4).SC = 0.07957747154594767
        ' A spherical right angle is π/2 sr, so 1 sr = 2/π = 0.6366 of one.
        U(9, 4, 5).SF = "sph. r.a." : U(9, 4, 5).LF = "spherical right angle" : U(9, 4, 5).SC = 0.6366197723675814
        U(9, 4, 6).SF = "sr" : U(9, 4, 6).LF = "steradian" : U(9, 4, 6).SC = 1

        ' Base m/s². Standard gravity is 9.80665 m/s², so 1 m/s² = 0.10197 g. A gal is 1 cm/s², so
        ' 100.
        U(10, 0, 0).SF = "cm/s" & Chr(178) : U(10, 0, 0).LF = "centimeter/second/second" : U(10, 0, 0).SC = 100
        U(10, 0, 1).SF = "ft/s" & Chr(178) : U(10, 0, 1).LF = "foot/second/second" : U(10, 0, 1).SC = 3.2808399
        U(10, 0, 2).SF = "g" : U(10, 0, 2).LF = "acceleration of earth's gravity" : U(10, 0, 2).SC = 0.101971621
        U(10, 0, 3).SF = "Gal" : U(10, 0, 3).LF = "gal" : U(10, 0, 3).SC = 100
        U(10, 0, 4).SF = "in/s" & Chr(178) : U(10, 0, 4).LF = "inch/second/second" : U(10, 0, 4).SC = 39.370079
        ' 1 m/s² is 3.6 km/h gained per second.
        U(10, 0, 5).SF = "km/h/s" : U(10, 0, 5).LF = "kilometer/hour/second" : U(10, 0, 5).SC = 3.6
        ' 1 m/s² is 2.237 mph gained per second, or 2.237 × 60 = 134.2 mph per minute.
        U(10, 0, 6).SF = "mi/h/min" : U(10, 0, 6).LF = "mile/hour/minute" : U(10, 0, 6).SC = 134.214
        U(10, 0, 7).SF = "mi/h/s" : U(10, 0, 7).LF = "mile/hour/second" : U(10, 0, 7).SC = 2.237
        U(10, 0, 8).SF = "m/s" & Chr(178) : U(10, 0, 8).LF = "meter/second/second" : U(10, 0, 8).SC = 1
        ' Base rad/s². 1 rad/s² = 180/π = 57.30 deg/s² = 1/(2π) = 0.1592 rev/s².
        U(10, 1, 0).SF = "deg/s" & Chr(178) : U(10, 1, 0).LF = "degree/second/second" : U(10, 1, 0).SC = 57.29577951308232
        U(10, 1, 1).SF = "r/s" & Chr(178) : U(10, 1, 1).LF = "revolution/second/second" : U(10, 1, 1).SC = 0.15915494309189535
        ' 1 rad/s² is 0.159155 rev/s², and in minutes squared that is × 3600 = 572.96 rev/min².
        U(10, 1, 2).SF = "r/min" & Chr(178) : U(10, 1, 2).LF = "revolution/minute/minute" : U(10, 1, 2).SC = 572.9577951308232
        U(10, 1, 3).SF = "rad/min" & Chr(178) : U(10, 1, 3).LF = "radian/minute/minute" : U(10, 1, 3).SC = 3600
        U(10, 1, 4).SF = "rad/s" & Chr(178) : U(10, 1, 4).LF = "radian/second/second" : U(10, 1, 4).SC = 1
        ' 1 rad/s² is 9.5493 rpm gained per second. This matches the rpm factor for angular
        ' velocity.
        U(10, 1, 5).SF = "rpm/s" : U(10, 1, 5).LF = "revolution/minute/second" : U(10, 1, 5).SC = 9.549296585513721
        ' Base rad/s. 1 rad/s = 60/(2π) = 9.549 rpm, and deg/h is 57.2958 × 3600 = 206,264.8.
        U(10, 2, 0).SF = "deg/h" : U(10, 2, 0).LF = "degree/hour" : U(10, 2, 0).SC = 206264.80624709636
        U(10, 2, 1).SF = "deg/min" : U(10, 2, 1).LF = "degree/minute" : U(10, 2, 1).SC = 3437.7467707849396
        U(10, 2, 2).SF = "deg/s" : U(10, 2, 2).LF = "degree/second" : U(10, 2, 2).SC = 57.29577951308232
        ' 1 rad/s is 0.159155 rev/s, and per day that is × 86,400 = 13,751 rpd.
        U(10, 2, 3).SF = "rpd" : U(10, 2, 3).LF = "revolution/day" : U(10, 2, 3).SC = 13750.987083139758
        U(10, 2, 4).SF = "rph" : U(10, 2, 4).LF = "revolution/hour" : U(10, 2, 4).SC = 572.9577951308232
        U(10, 2, 5).SF = "rpm" : U(10, 2, 5).LF = "revolution/minute" : U(10, 2, 5).SC = 9.549296585513721
        U(10, 2, 6).SF = "rps" : U(10, 2, 6).LF = "revolution/second" : U(10, 2, 6).SC = 0.15915494309189535
        U(10, 2, 7).SF = "rad/h" : U(10, 2, 7).LF = "radian/hour" : U(10, 2, 7).SC = 3600
        U(10, 2, 8).SF = "rad/min" : U(10, 2, 8).LF = "radian/minute" : U(10, 2, 8).SC = 60
        U(10, 2, 9).SF = "rad/s" : U(10, 2, 9).LF = "radian/second" : U(10, 2, 9).SC = 1
        ' Mechanics density takes the eleven General density rows, base kg/m³.
        For Unitindex = 0 To 10
            U(10, 3, Unitindex).SF = U(3, 1, Unitindex).SF : U(10, 3, Unitindex).LF = U(3, 1, Unitindex).LF : U(10, 3, Unitindex).SC = U(3, 1, Unitindex).SC
        Next
        ' Mechanics energy is copied row by row from Electricity energy, base joule. Editing U(1,
        ' 4, …) reaches this list on the next call.
        U(10, 4, 0).SF = U(1, 4, 0).SF : U(10, 4, 0).LF = U(1, 4, 0).LF : U(10, 4, 0).SC = U(1, 4, 0).SC
        U(10, 4, 1).SF = U(1, 4, 1).SF : U(10, 4, 1).LF = U(1, 4, 1).LF : U(10, 4, 1).SC = U(1, 4, 1).SC
        U(10, 4, 2).SF = U(1, 4, 2).SF : U(10, 4, 2).LF = U(1, 4, 2).LF : U(10, 4, 2).SC = U(1, 4, 2).SC
        U(10, 4, 3).SF = U(1, 4, 3).SF : U(10, 4, 3).LF = U(1, 4, 3).LF : U(10, 4, 3).SC = U(1, 4, 3).SC
        U(10, 4, 4).SF = U(1, 4, 4).SF : U(10, 4, 4).LF = U(1, 4, 4).LF : U(10, 4, 4).SC = U(1, 4, 4).SC
        U(10, 4, 5).SF = U(1, 4, 5).SF : U(10, 4, 5).LF = U(1, 4, 5).LF : U(10, 4, 5).SC = U(1, 4, 5).SC
        U(10, 4, 6).SF = U(1, 4, 6).SF : U(10, 4, 6).LF = U(1, 4, 6).LF : U(10, 4, 6).SC = U(1, 4, 6).SC
        U(10, 4, 7).SF = U(1, 4, 7).SF : U(10, 4, 7).LF = U(1, 4, 7).LF : U(10, 4, 7).SC = U(1, 4, 7).SC
        U(10, 4, 8).SF = U(1, 4, 8).SF : U(10, 4, 8).LF = U(1, 4, 8).LF : U(10, 4, 8).SC = U(1, 4, 8).SC
        U(10, 4, 9).SF = U(1, 4, 9).SF : U(10, 4, 9).LF = U(1, 4, 9).LF : U(10, 4, 9).SC = U(1, 4, 9).SC
        U(10, 4, 10).SF = U(1, 4, 10).SF : U(10, 4, 10).LF = U(1, 4, 10).LF : U(10, 4, 10).SC = U(1, 4, 10).SC
        U(10, 4, 11).SF = U(1, 4, 11).SF : U(10, 4, 11).LF = U(1, 4, 11).LF : U(10, 4, 11).SC = U(1, 4, 11).SC
        U(10, 4, 12).SF = U(1, 4, 12).SF : U(10, 4, 12).LF = U(1, 4, 12).LF : U(10, 4, 12).SC = U(1, 4, 12).SC
        ' Base Newton. 1 N = 10^5 dyn = 0.2248 lbf = 1/9.80665 = 0.10197 kgf.
        U(10, 5, 0).SF = "dyne" : U(10, 5, 0).LF = "dyne" : U(10, 5, 0).SC = 100000
        U(10, 5, 1).SF = "gf" : U(10, 5, 1).LF = "gram force" : U(10, 5, 1).SC = 101.97162129779284
        U(10, 5, 2).SF = "kgf" : U(10, 5, 2).LF = "kilogram force" : U(10, 5, 2).SC = 0.10197162129779283
        ' A kip is 1000 lbf, so 1 N = 0.224809 / 1000 = 0.000224809 kip.
        U(10, 5, 3).SF = "kip" : U(10, 5, 3).LF = "kilopound" : U(10, 5, 3).SC = 0.00022480892365533912
        U(10, 5, 4).SF = "lbf" : U(10, 5, 4).LF = "pound force" : U(10, 5, 4).SC = 0.22480892365533914
        U(10, 5, 5).SF = "N" : U(10, 5, 5).LF = "Newton" : U(10, 5, 5).SC = 1
        ' Sixteen ounces-force to the pound-force: 0.224809 × 16 = 3.5969 ozf.
        U(10, 5, 6).SF = "ozf" : U(10, 5, 6).LF = "ounce force" : U(10, 5, 6).SC = 3.596942778485426
        ' A poundal is 0.138255 N, so 1 N = 1 / 0.138255 = 7.233 pdl.
        U(10, 5, 7).SF = "pdl" : U(10, 5, 7).LF = "poundal" : U(10, 5, 7).SC = 7.233011464323171
        ' A ton-force here is 2000 lbf: 0.224809 / 2000 = 0.0001124 tonf.
        U(10, 5, 8).SF = "tonf" : U(10, 5, 8).LF = "ton force" : U(10, 5, 8).SC = 0.00011240446182766956
        ' Copies the General mass rows, base kg, which are assigned above.
        U(10, 6, 0).SF = U(3, 5, 0).SF : U(10, 6, 0).LF = U(3, 5, 0).LF : U(10, 6, 0).SC = U(3, 5, 0).SC
        U(10, 6, 1).SF = U(3, 5, 1).SF : U(10, 6, 1).LF = U(3, 5, 1).LF : U(10, 6, 1).SC = U(3, 5, 1).SC
        U(10, 6, 2).SF = U(3, 5, 2).SF : U(10, 6, 2).LF = U(3, 5, 2).LF : U(10, 6, 2).SC = U(3, 5, 2).SC
        U(10, 6, 3).SF = U(3, 5, 3).SF : U(10, 6, 3).LF = U(3, 5, 3).LF : U(10, 6, 3).SC = U(3, 5, 3).SC
        U(10, 6, 4).SF = U(3, 5, 4).SF : U(10, 6, 4).LF = U(3, 5, 4).LF : U(10, 6, 4).SC = U(3, 5, 4).SC
        U(10, 6, 5).SF = U(3, 5, 5).SF : U(10, 6, 5).LF = U(3, 5, 5).LF : U(10, 6, 5).SC = U(3, 5, 5).SC
        U(10, 6, 6).SF = U(3, 5, 6).SF : U(10, 6, 6).LF = U(3, 5, 6).LF : U(10, 6, 6).SC = U(3, 5, 6).SC
        U(10, 6, 7).SF = U(3, 5, 7).SF : U(10, 6, 7).LF = U(3, 5, 7).LF : U(10, 6, 7).SC = U(3, 5, 7).SC
        U(10, 6, 8).SF = U(3, 5, 8).SF : U(10, 6, 8).LF = U(3, 5, 8).LF : U(10, 6, 8).SC = U(3, 5, 8).SC
        U(10, 6, 9).SF = U(3, 5, 9).SF : U(10, 6, 9).LF = U(3, 5, 9).LF : U(10, 6, 9).SC = U(3, 5, 9).SC
        U(10, 6, 10).SF = U(3, 5, 10).SF : U(10, 6, 10).LF = U(3, 5, 10).LF : U(10, 6, 10).SC = U(3, 5, 10).SC
        U(10, 6, 11).SF = U(3, 5, 11).SF : U(10, 6, 11).LF = U(3, 5, 11).LF : U(10, 6, 11).SC = U(3, 5, 11).SC
        ' Base kg-m². 1 kg-m² = 10^4 kg-cm² = 10^7 g-cm².
        U(10, 7, 0).SF = "g-cm" & Chr(178) : U(10, 7, 0).LF = "gram-square centimeter" : U(10, 7, 0).SC = 10000000
        U(10, 7, 1).SF = "g-m" & Chr(178) : U(10, 7, 1).LF = "gram-square meter" : U(10, 7, 1).SC = 1000
        U(10, 7, 2).SF = "kg-cm" & Chr(178) : U(10, 7, 2).LF = "kilogram-square centimeter" : U(10, 7, 2).SC = 10000
        U(10, 7, 3).SF = "kg-m" & Chr(178) : U(10, 7, 3).LF = "kilogram-square meter" : U(10, 7, 3).SC = 1
        ' 1 kg-m² is 2.20462 lb × 10.76391 ft² = 23.730 lb-ft². In square inches it is 2.20462 ×
        ' 1550.0031 = 3417.17.
        U(10, 7, 4).SF = "lb-ft" & Chr(178) : U(10, 7, 4).LF = "pound-square foot" : U(10, 7, 4).SC = 23.73035883473736
        U(10, 7, 5).SF = "lb-in" & Chr(178) : U(10, 7, 5).LF = "pound-square inch" : U(10, 7, 5).SC = 3417.1716722021797
        ' Mechanics power takes the twelve Electricity power rows by index, base watt.
        U(10, 8, 0).SF = U(1, 5, 0).SF : U(10, 8, 0).LF = U(1, 5, 0).LF : U(10, 8, 0).SC = U(1, 5, 0).SC
        U(10, 8, 1).SF = U(1, 5, 1).SF : U(10, 8, 1).LF = U(1, 5, 1).LF : U(10, 8, 1).SC = U(1, 5, 1).SC
        U(10, 8, 2).SF = U(1, 5, 2).SF : U(10, 8, 2).LF = U(1, 5, 2).LF : U(10, 8, 2).SC = U(1, 5, 2).SC
        U(10, 8, 3).SF = U(1, 5, 3).SF : U(10, 8, 3).LF = U(1, 5, 3).LF : U(10, 8, 3).SC = U(1, 5, 3).SC
        U(10, 8, 4).SF = U(1, 5, 4).SF : U(10, 8, 4).LF = U(1, 5, 4).LF : U(10, 8, 4).SC = U(1, 5, 4).SC
        U(10, 8, 5).SF = U(1, 5, 5).SF : U(10, 8, 5).LF = U(1, 5, 5).LF : U(10, 8, 5).SC = U(1, 5, 5).SC
        U(10, 8, 6).SF = U(1, 5, 6).SF : U(10, 8, 6).LF = U(1, 5, 6).LF : U(10, 8, 6).SC = U(1, 5, 6).SC
        U(10, 8, 7).SF = U(1, 5, 7).SF : U(10, 8, 7).LF = U(1, 5, 7).LF : U(10, 8, 7).SC = U(1, 5, 7).SC
        U(10, 8, 8).SF = U(1, 5, 8).SF : U(10, 8, 8).LF = U(1, 5, 8).LF : U(10, 8, 8).SC = U(1, 5, 8).SC
        U(10, 8, 9).SF = U(1, 5, 9).SF : U(10, 8, 9).LF = U(1, 5, 9).LF : U(10, 8, 9).SC = U(1, 5, 9).SC
        U(10, 8, 10).SF = U(1, 5, 10).SF : U(10, 8, 10).LF = U(1, 5, 10).LF : U(10, 8, 10).SC = U(1, 5, 10).SC
        U(10, 8, 11).SF = U(1, 5, 11).SF : U(10, 8, 11).LF = U(1, 5, 11).LF : U(10, 8, 11).SC = U(1, 5, 11).SC
        ' Mechanics pressure takes the thirteen Pa-based rows 0–12.
        For Unitindex = 0 To 12
            U(10, 9, Unitindex).SF = U(2, 7, Unitindex).SF : U(10, 9, Unitindex).LF = U(2, 7, Unitindex).LF : U(10, 9, Unitindex).SC = U(2, 7, Unitindex).SC
        Next
        ' Mechanics speed takes the twelve General speed rows 0 to 11, base m/s.
        U(10, 10, 0).SF = U(3, 8, 0).SF : U(10, 10, 0).LF = U(3, 8, 0).LF : U(10, 10, 0).SC = U(3, 8, 0).SC
        U(10, 10, 1).SF = U(3, 8, 1).SF : U(10, 10, 1).LF = U(3, 8, 1).LF : U(10, 10, 1).SC = U(3, 8, 1).SC
        U(10, 10, 2).SF = U(3, 8, 2).SF : U(10, 10, 2).LF = U(3, 8, 2).LF : U(10, 10, 2).SC = U(3, 8, 2).SC
        U(10, 10, 3).SF = U(3, 8, 3).SF : U(10, 10, 3).LF = U(3, 8, 3).LF : U(10, 10, 3).SC = U(3, 8, 3).SC
        U(10, 10, 4).SF = U(3, 8, 4).SF : U(10, 10, 4).LF = U(3, 8, 4).LF : U(10, 10, 4).SC = U(3, 8, 4).SC
        U(10, 10, 5).SF = U(3, 8, 5).SF : U(10, 10, 5).LF = U(3, 8, 5).LF : U(10, 10, 5).SC = U(3, 8, 5).SC
        U(10, 10, 6).SF = U(3, 8, 6).SF : U(10, 10, 6).LF = U(3, 8, 6).LF : U(10, 10, 6).SC = U(3, 8, 6).SC
        U(10, 10, 7).SF = U(3, 8, 7).SF : U(10, 10, 7).LF = U(3, 8, 7).LF : U(10, 10, 7).SC = U(3, 8, 7).SC
        U(10, 10, 8).SF = U(3, 8, 8).SF : U(10, 10, 8).LF = U(3, 8, 8).LF : U(10, 10, 8).SC = U(3, 8, 8).SC
        U(10, 10, 9).SF = U(3, 8, 9).SF : U(10, 10, 9).LF = U(3, 8, 9).LF : U(10, 10, 9).SC = U(3, 8, 9).SC
        U(10, 10, 10).SF = U(3, 8, 10).SF : U(10, 10, 10).LF = U(3, 8, 10).LF : U(10, 10, 10).SC = U(3, 8, 10).SC
        U(10, 10, 11).SF = U(3, 8, 11).SF : U(10, 10, 11).LF = U(3, 8, 11).LF : U(10, 10, 11).SC = U(3, 8, 11).SC
        ' Mechanics stress shares the pressure rows, base Pa.
        For Unitindex = 0 To 12
            U(10, 11, Unitindex).SF = U(2, 7, Unitindex).SF : U(10, 11, Unitindex).LF = U(2, 7, Unitindex).LF : U(10, 11, Unitindex).SC = U(2, 7, Unitindex).SC
        Next
        ' Base N-m. 1 N-m = 10^7 dyne-cm = 0.7376 lbf-ft = 8.851 lbf-in.
        U(10, 12, 0).SF = "dyne-cm" : U(10, 12, 0).LF = "dyne-centimeter" : U(10, 12, 0).SC = 10000000
        U(10, 12, 1).SF = "kgf-m" : U(10, 12, 1).LF = "kilogram force-meter" : U(10, 12, 1).SC = 0.10197162129779283
        U(10, 12, 2).SF = "lbf-ft" : U(10, 12, 2).LF = "pound force-foot" : U(10, 12, 2).SC = 0.7375621211696556
        U(10, 12, 3).SF = "lbf-in" : U(10, 12, 3).LF = "pound force-inch" : U(10, 12, 3).SC = 8.850745454035867
        U(10, 12, 4).SF = "mN-m" : U(10, 12, 4).LF = "millinewton-meter" : U(10, 12, 4).SC = 1000
        U(10, 12, 5).SF = "N-m" : U(10, 12, 5).LF = "Newton-meter" : U(10, 12, 5).SC = 1
        ' 1 N-m is 8.8507 lbf-in, and sixteen ounces-force to the pound give 8.8507 × 16 = 141.61
        ' ozf-in.
        U(10, 12, 6).SF = "ozf-in" : U(10, 12, 6).LF = "ounce force-inch" : U(10, 12, 6).SC = 141.61196904

        ' Base m/s. Day-based rows multiply by 86,400, so ft/d is 3.2808 × 86,400 = 283,464.6.
        U(11, 0, 0).SF = "ft/d" : U(11, 0, 0).LF = "foot/day" : U(11, 0, 0).SC = 283464.56692913384
        U(11, 0, 1).SF = "ft/h" : U(11, 0, 1).LF = "foot/hour" : U(11, 0, 1).SC = 11811.023622047243
        U(11, 0, 2).SF = "ft/min" : U(11, 0, 2).LF = "foot/minute" : U(11, 0, 2).SC = 196.85039370078738
        U(11, 0, 3).SF = "ft/s" : U(11, 0, 3).LF = "foot/second" : U(11, 0, 3).SC = 3.280839895013123
        U(11, 0, 4).SF = "m/d" : U(11, 0, 4).LF = "meter/day" : U(11, 0, 4).SC = 86400
        U(11, 0, 5).SF = "m/h" : U(11, 0, 5).LF = "meter/hour" : U(11, 0, 5).SC = 3600
        U(11, 0, 6).SF = "m/min" : U(11, 0, 6).LF = "meter/minute" : U(11, 0, 6).SC = 60
        ' The base row is labelled "m/second" rather than "m/s". Its factor is 1, the anchor for
        ' the other seven drilling-rate rows.
        U(11, 0, 7).SF = "m/second" : U(11, 0, 7).LF = "meter/second" : U(11, 0, 7).SC = 1

        ' Base Joule, the same factors as the Environment energy list.
        U(11, 1, 0).SF = "Btu" : U(11, 1, 0).LF = "British thermal unit" : U(11, 1, 0).SC = 0.0009478171203133172
        U(11, 1, 1).SF = "erg" : U(11, 1, 1).LF = "erg (dyne-centimeter)" : U(11, 1, 1).SC = 10000000
        U(11, 1, 2).SF = "eV" : U(11, 1, 2).LF = "electron-Volt" : U(11, 1, 2).SC = 6.241509074460763E+18
        U(11, 1, 3).SF = "J" : U(11, 1, 3).LF = "Joule" : U(11, 1, 3).SC = 1
        U(11, 1, 4).SF = "kcal" : U(11, 1, 4).LF = "kilocalorie" : U(11, 1, 4).SC = 0.0002390057361376673
        U(11, 1, 5).SF = "kJ" : U(11, 1, 5).LF = "kilojoule" : U(11, 1, 5).SC = 0.001
        U(11, 1, 6).SF = "kWh" : U(11, 1, 6).LF = "kilowatt-hour" : U(11, 1, 6).SC = 2.7777777777777776E-07
        U(11, 1, 7).SF = "MMBtu" : U(11, 1, 7).LF = "million Btu" : U(11, 1, 7).SC = 9.478171203133171E-10
        U(11, 1, 8).SF = "MWh" : U(11, 1, 8).LF = "megawatt-hour" : U(11, 1, 8).SC = 2.7777777777777777E-10
        U(11, 1, 9).SF = "quad" : U(11, 1, 9).LF = "quadrillion British thermal unit" : U(11, 1, 9).SC = 9.478171203133173E-19
        U(11, 1, 10).SF = "W-h" : U(11, 1, 10).LF = "Watt-hour" : U(11, 1, 10).SC = 0.0002777777777777778
        U(11, 2, 0).SF = "Degree API" : U(11, 2, 0).LF = "Degree API" : U(11, 2, 0).SC = 10
        U(11, 2, 1).SF = "Density, kg/m" & Chr(179) : U(11, 2, 1).LF = "Density, kilogram/cubic meter" : U(11, 2, 1).SC = 999.5520603461264
        U(11, 2, 2).SF = "Density, lbm/ft" & Chr(179) : U(11, 2, 2).LF = "Density, pound/cubic foot" : U(11, 2, 2).SC = 62.4
        U(11, 2, 3).SF = "Specific gravity" : U(11, 2, 3).LF = "Specific gravity" : U(11, 2, 3).SC = 1
        ' Base m³/min, the same base as liquid production rate. 1 m³/min = 1440 m³/d, so 0.00144
        ' MMm³/d.
        U(11, 3, 0).SF = "ft" & Chr(179) & "/min" : U(11, 3, 0).LF = "cubic foot/minute" : U(11, 3, 0).SC = 35.3146624713
        ' 1 m³/min is 35.3147 ft³/min, or 35.3147 × 1440 = 50,853 ft³ per day. In millions that is
        ' 0.050853.
        U(11, 3, 1).SF = "MMft" & Chr(179) & "/day" : U(11, 3, 1).LF = "million cubic feet/day" : U(11, 3, 1).SC = 0.05085311395867199
        U(11, 3, 2).SF = "m" & Chr(179) & "/minute" : U(11, 3, 2).LF = "cubic meter/min" : U(11, 3, 2).SC = 1
        U(11, 3, 3).SF = "MMm" & Chr(179) & "/day" : U(11, 3, 3).LF = "million cubic meter/day" : U(11, 3, 3).SC = 0.0014399999999999999
        ' Base m³/min at index 11, not m³/s. 1 m³/min = 60 m³/h = 1440 m³/d = 264.17 gpm. These
        ' factors cannot be mixed with the volume flow rows of U(4, 9, …), whose base is m³/s.
        U(11, 4, 0).SF = "bbl/d" : U(11, 4, 0).LF = "barrel/day" : U(11, 4, 0).SC = 9057.3272204761
        U(11, 4, 1).SF = "bbl/h" : U(11, 4, 1).LF = "barrel/hour" : U(11, 4, 1).SC = 377.3886341865042
        U(11, 4, 2).SF = "bbl/min" : U(11, 4, 2).LF = "barrel/minute" : U(11, 4, 2).SC = 6.28981056977507
        U(11, 4, 3).SF = "ft" & Chr(179) & "/d" : U(11, 4, 3).LF = "cubic foot/day" : U(11, 4, 3).SC = 50853.113958671995
        U(11, 4, 4).SF = "ft" & Chr(179) & "/h" : U(11, 4, 4).LF = "cubic foot/hour" : U(11, 4, 4).SC = 2118.8797482779996
        U(11, 4, 5).SF = "ft" & Chr(179) & "/min" : U(11, 4, 5).LF = "cubic foot/minute" : U(11, 4, 5).SC = 35.3146624713
        ' Per second divides by 60 rather than multiplying: 35.3147 / 60 = 0.58858 ft³/s.
        U(11, 4, 6).SF = "ft" & Chr(179) & "/s" : U(11, 4, 6).LF = "cubic foot/second" : U(11, 4, 6).SC = 0.588577707855
        U(11, 4, 7).SF = "gpm" : U(11, 4, 7).LF = "U.S. gallon/minute" : U(11, 4, 7).SC = 264.1720372841846
        U(11, 4, 8).SF = "Imp. gal./min" : U(11, 4, 8).LF = "Imperial gallon/minute" : U(11, 4, 8).SC = 219.96924829908778
        U(11, 4, 9).SF = "m" & Chr(179) & "/d" : U(11, 4, 9).LF = "cubic meter/day" : U(11, 4, 9).SC = 1440
        U(11, 4, 10).SF = "m" & Chr(179) & "/h" : U(11, 4, 10).LF = "cubic meter/hour" : U(11, 4, 10).SC = 60
        U(11, 4, 11).SF = "m" & Chr(179) & "/min" : U(11, 4, 11).LF = "cubic meter/minute" : U(11, 4, 11).SC = 1

        ' Oil & Gas pressure takes the thirteen Pa-based rows 0–12.
        For Unitindex = 0 To 12
            U(11, 5, Unitindex).SF = U(2, 7, Unitindex).SF : U(11, 5, Unitindex).LF = U(2, 7, Unitindex).LF : U(11, 5, Unitindex).SC = U(2, 7, Unitindex).SC
        Next
        ' Oil & Gas temperature uses the same °C, °F, K, °R order at indexes 0 to 3, so Tempscale
        ' and Tempoffset apply unchanged.
        U(11, 6, 0).SF = Chr(176) & "C" : U(11, 6, 0).LF = "degree Celsius" : U(11, 6, 0).SC = 1
        U(11, 6, 1).SF = Chr(176) & "F" : U(11, 6, 1).LF = "degree Fahrenheit" : U(11, 6, 1).SC = 1.8
        U(11, 6, 2).SF = "K" : U(11, 6, 2).LF = "Kelvin" : U(11, 6, 2).SC = 1.0000000000001
        U(11, 6, 3).SF = Chr(176) & "R" : U(11, 6, 3).LF = "degree Rankine" : U(11, 6, 3).SC = 1.8
        ' Oil & Gas volume flow rate takes the m³/s-based Fluid Mechanics rows, unlike the
        ' m³/min-based production rates above. The twelve rows 0–11 match the last index of U(4,
        ' 9, …).
        For Unitindex = 0 To 11
            U(11, 7, Unitindex).SF = U(4, 9, Unitindex).SF : U(11, 7, Unitindex).LF = U(4, 9, Unitindex).LF : U(11, 7, Unitindex).SC = U(4, 9, Unitindex).SC
        Next

        ' Base m³/m³. A barrel is 5.6146 ft³, so 1 m³/m³ = 5.6146 ft³/bbl = 1/5.6146 = 0.1781
        ' bbl/ft³, and 100 %.
        U(11, 8, 0).SF = "bbl/bbl" : U(11, 8, 0).LF = "barrel/barrel" : U(11, 8, 0).SC = 1.0000000000001
        U(11, 8, 1).SF = "bbl/ft" & Chr(179) : U(11, 8, 1).LF = "barrel/cubic foot" : U(11, 8, 1).SC = 0.17810762243265837
        ' Per thousand cubic feet multiplies the per-cubic-foot factor by 1000: 0.17811 × 1000 =
        ' 178.11. Per million it multiplies by 10^6.
        U(11, 8, 2).SF = "bbl/Mft" & Chr(179) : U(11, 8, 2).LF = "barrel/thousand cubic foot" : U(11, 8, 2).SC = 178.10762243265836
        U(11, 8, 3).SF = "bbl/MMft" & Chr(179) : U(11, 8, 3).LF = "barrel/million cubic foot" : U(11, 8, 3).SC = 178107.6224326584
        U(11, 8, 4).SF = "ft" & Chr(179) & "/bbl" : U(11, 8, 4).LF = "cubic foot/barrel" : U(11, 8, 4).SC = 5.614582836723314
        ' Thousand cubic feet per barrel is the ft³/bbl figure divided by 1000: 5.6146 / 1000 =
        ' 0.0056146.
        U(11, 8, 5).SF = "Mft" & Chr(179) & "/bbl" : U(11, 8, 5).LF = "thousand cubic foot/barrel" : U(11, 8, 5).SC = 0.005614582836723314
        U(11, 8, 6).SF = "m" & Chr(179) & "/m" & Chr(179) : U(11, 8, 6).LF = "cubic meter/cubic meter" : U(11, 8, 6).SC = 1
        U(11, 8, 7).SF = "%" : U(11, 8, 7).LF = "percent" : U(11, 8, 7).SC = 100

        ' Base Gray. 1 Gy = 100 rad = 10^4 erg/g.
        U(12, 0, 0).SF = "erg/g" : U(12, 0, 0).LF = "erg/gram" : U(12, 0, 0).SC = 10000
        U(12, 0, 1).SF = "Gy" : U(12, 0, 1).LF = "Gray" : U(12, 0, 1).SC = 1
        U(12, 0, 2).SF = "J/g" : U(12, 0, 2).LF = "Joule/gram" : U(12, 0, 2).SC = 0.001
        U(12, 0, 3).SF = "J/kg" : U(12, 0, 3).LF = "Joule/kilogram" : U(12, 0, 3).SC = 1.0000000000001
        U(12, 0, 4).SF = "mGy" : U(12, 0, 4).LF = "milligray" : U(12, 0, 4).SC = 1000
        ' A millirad is 1/1000 rad, so 1 Gy = 100 rad = 100,000 mrad.
        U(12, 0, 5).SF = "mrad" : U(12, 0, 5).LF = "millirad" : U(12, 0, 5).SC = 100000
        U(12, 0, 6).SF = "rad" : U(12, 0, 6).LF = "rad" : U(12, 0, 6).SC = 100
        ' Base Becquerel. A curie is 3.7 × 10^10 Bq, giving 2.7027 × 10^-11, and a rutherford is
        ' 10^6 Bq.
        U(12, 1, 0).SF = "Bq" : U(12, 1, 0).LF = "Becquerel" : U(12, 1, 0).SC = 1
        U(12, 1, 1).SF = "Ci" : U(12, 1, 1).LF = "Curie" : U(12, 1, 1).SC = 2.7027027027E-11
        U(12, 1, 2).SF = "kBq" : U(12, 1, 2).LF = "kilobecquerel" : U(12, 1, 2).SC = 0.001
        U(12, 1, 3).SF = "GBq" : U(12, 1, 3).LF = "gigabecquerel" : U(12, 1, 3).SC = 0.000000001
        U(12, 1, 4).SF = "MBq" : U(12, 1, 4).LF = "megabecquerel" : U(12, 1, 4).SC = 0.000001
        ' A rutherford is 10^6 Bq, the same size as a megabecquerel, so both hold 10^-6.
        U(12, 1, 5).SF = "Rd" : U(12, 1, 5).LF = "Rutherford" : U(12, 1, 5).SC = 0.000001
        ' Base Sievert, so 1 Sv = 100 rem.
        U(12, 2, 0).SF = Chr(181) & "Sv" : U(12, 2, 0).LF = "microsievert" : U(12, 2, 0).SC = 1000000
        U(12, 2, 1).SF = "mSv" : U(12, 2, 1).LF = "millisievert" : U(12, 2, 1).SC = 1000
        U(12, 2, 2).SF = "nSv" : U(12, 2, 2).LF = "nanosievert" : U(12, 2, 2).SC = 1000000000
        ' A rem is 0.01 Sv, so 1 Sv = 100 rem.
        U(12, 2, 3).SF = "REM" : U(12, 2, 3).LF = "R" & Chr(246) & "ntgen-equivalent-man" : U(12, 2, 3).SC = 100
        U(12, 2, 4).SF = "Sv" : U(12, 2, 4).LF = "Sievert" : U(12, 2, 4).SC = 1
        ' Base C/kg. A röntgen is 2.58 × 10^-4 C/kg, giving 1/2.58e-4 = 3875.97 R.
        U(12, 3, 0).SF = "C/kg" : U(12, 3, 0).LF = "Coulomb/kilogram" : U(12, 3, 0).SC = 1
        U(12, 3, 1).SF = Chr(181) & "R" : U(12, 3, 1).LF = "micror" & Chr(246) & "ntgen" : U(12, 3, 1).SC = 3875968992.248062
        ' Milliröntgen and microröntgen scale the röntgen factor by 1000 and 10^6: 3875.97 × 1000
        ' = 3,875,969.
        U(12, 3, 2).SF = "mR" : U(12, 3, 2).LF = "millir" & Chr(246) & "ntgen" : U(12, 3, 2).SC = 3875968.992248062
        U(12, 3, 3).SF = "R" : U(12, 3, 3).LF = "R" & Chr(246) & "ntgen" : U(12, 3, 3).SC = 3875.9689922480625

        ' Copies the General density rows, base kg/m³.
        U(13, 0, 0).SF = U(3, 1, 0).SF : U(13, 0, 0).LF = U(3, 1, 0).LF : U(13, 0, 0).SC = U(3, 1, 0).SC
        U(13, 0, 1).SF = U(3, 1, 1).SF : U(13, 0, 1).LF = U(3, 1, 1).LF : U(13, 0, 1).SC = U(3, 1, 1).SC
        U(13, 0, 2).SF = U(3, 1, 2).SF : U(13, 0, 2).LF = U(3, 1, 2).LF : U(13, 0, 2).SC = U(3, 1, 2).SC
        U(13, 0, 3).SF = U(3, 1, 3).SF : U(13, 0, 3).LF = U(3, 1, 3).LF : U(13, 0, 3).SC = U(3, 1, 3).SC
        U(13, 0, 4).SF = U(3, 1, 4).SF : U(13, 0, 4).LF = U(3, 1, 4).LF : U(13, 0, 4).SC = U(3, 1, 4).SC
        U(13, 0, 5).SF = U(3, 1, 5).SF : U(13, 0, 5).LF = U(3, 1, 5).LF : U(13, 0, 5).SC = U(3, 1, 5).SC
        U(13, 0, 6).SF = U(3, 1, 6).SF : U(13, 0, 6).LF = U(3, 1, 6).LF : U(13, 0, 6).SC = U(3, 1, 6).SC
        U(13, 0, 7).SF = U(3, 1, 7).SF : U(13, 0, 7).LF = U(3, 1, 7).LF : U(13, 0, 7).SC = U(3, 1, 7).SC
        U(13, 0, 8).SF = U(3, 1, 8).SF : U(13, 0, 8).LF = U(3, 1, 8).LF : U(13, 0, 8).SC = U(3, 1, 8).SC
        U(13, 0, 9).SF = U(3, 1, 9).SF : U(13, 0, 9).LF = U(3, 1, 9).LF : U(13, 0, 9).SC = U(3, 1, 9).SC
        U(13, 0, 10).SF = U(3, 1, 10).SF : U(13, 0, 10).LF = U(3, 1, 10).LF : U(13, 0, 10).SC = U(3, 1, 10).SC
        ' Thermodynamics energy is copied row by row from Electricity energy, base joule.
        U(13, 1, 0).SF = U(1, 4, 0).SF : U(13, 1, 0).LF = U(1, 4, 0).LF : U(13, 1, 0).SC = U(1, 4, 0).SC
        U(13, 1, 1).SF = U(1, 4, 1).SF : U(13, 1, 1).LF = U(1, 4, 1).LF : U(13, 1, 1).SC = U(1, 4, 1).SC
        U(13, 1, 2).SF = U(1, 4, 2).SF : U(13, 1, 2).LF = U(1, 4, 2).LF : U(13, 1, 2).SC = U(1, 4, 2).SC
        U(13, 1, 3).SF = U(1, 4, 3).SF : U(13, 1, 3).LF = U(1, 4, 3).LF : U(13, 1, 3).SC = U(1, 4, 3).SC
        U(13, 1, 4).SF = U(1, 4, 4).SF : U(13, 1, 4).LF = U(1, 4, 4).LF : U(13, 1, 4).SC = U(1, 4, 4).SC
        U(13, 1, 5).SF = U(1, 4, 5).SF : U(13, 1, 5).LF = U(1, 4, 5).LF : U(13, 1, 5).SC = U(1, 4, 5).SC
        U(13, 1, 6).SF = U(1, 4, 6).SF : U(13, 1, 6).LF = U(1, 4, 6).LF : U(13, 1, 6).SC = U(1, 4, 6).SC
        U(13, 1, 7).SF = U(1, 4, 7).SF : U(13, 1, 7).LF = U(1, 4, 7).LF : U(13, 1, 7).SC = U(1, 4, 7).SC
        U(13, 1, 8).SF = U(1, 4, 8).SF : U(13, 1, 8).LF = U(1, 4, 8).LF : U(13, 1, 8).SC = U(1, 4, 8).SC
        U(13, 1, 9).SF = U(1, 4, 9).SF : U(13, 1, 9).LF = U(1, 4, 9).LF : U(13, 1, 9).SC = U(1, 4, 9).SC
        U(13, 1, 10).SF = U(1, 4, 10).SF : U(13, 1, 10).LF = U(1, 4, 10).LF : U(13, 1, 10).SC = U(1, 4, 10).SC
        U(13, 1, 11).SF = U(1, 4, 11).SF : U(13, 1, 11).LF = U(1, 4, 11).LF : U(13, 1, 11).SC = U(1, 4, 11).SC
        U(13, 1, 12).SF = U(1, 4, 12).SF : U(13, 1, 12).LF = U(1, 4, 12).LF : U(13, 1, 12).SC = U(1, 4, 12).SC
        ' Thermodynamics mass flow rate reuses the Chemistry mass reaction rate rows, base kg/s.
        For Unitindex = 0 To 11
            U(13, 2, Unitindex).SF = U(0, 1, Unitindex).SF : U(13, 2, Unitindex).LF = U(0, 1, Unitindex).LF : U(13, 2, Unitindex).SC = U(0, 1, Unitindex).SC
        Next
        ' Thermodynamics power takes the twelve Electricity power rows by index, base watt.
        U(13, 3, 0).SF = U(1, 5, 0).SF : U(13, 3, 0).LF = U(1, 5, 0).LF : U(13, 3, 0).SC = U(1, 5, 0).SC
        U(13, 3, 1).SF = U(1, 5, 1).SF : U(13, 3, 1).LF = U(1, 5, 1).LF : U(13, 3, 1).SC = U(1, 5, 1).SC
        U(13, 3, 2).SF = U(1, 5, 2).SF : U(13, 3, 2).LF = U(1, 5, 2).LF : U(13, 3, 2).SC = U(1, 5, 2).SC
        U(13, 3, 3).SF = U(1, 5, 3).SF : U(13, 3, 3).LF = U(1, 5, 3).LF : U(13, 3, 3).SC = U(1, 5, 3).SC
        U(13, 3, 4).SF = U(1, 5, 4).SF : U(13, 3, 4).LF = U(1, 5, 4).LF : U(13, 3, 4).SC = U(1, 5, 4).SC
        U(13, 3, 5).SF = U(1, 5, 5).SF : U(13, 3, 5).LF = U(1, 5, 5).LF : U(13, 3, 5).SC = U(1, 5, 5).SC
        U(13, 3, 6).SF = U(1, 5, 6).SF : U(13, 3, 6).LF = U(1, 5, 6).LF : U(13, 3, 6).SC = U(1, 5, 6).SC
        U(13, 3, 7).SF = U(1, 5, 7).SF : U(13, 3, 7).LF = U(1, 5, 7).LF : U(13, 3, 7).SC = U(1, 5, 7).SC
        U(13, 3, 8).SF = U(1, 5, 8).SF : U(13, 3, 8).LF = U(1, 5, 8).LF : U(13, 3, 8).SC = U(1, 5, 8).SC
        U(13, 3, 9).SF = U(1, 5, 9).SF : U(13, 3, 9).LF = U(1, 5, 9).LF : U(13, 3, 9).SC = U(1, 5, 9).SC
        U(13, 3, 10).SF = U(1, 5, 10).SF : U(13, 3, 10).LF = U(1, 5, 10).LF : U(13, 3, 10).SC = U(1, 5, 10).SC
        U(13, 3, 11).SF = U(1, 5, 11).SF : U(13, 3, 11).LF = U(1, 5, 11).LF : U(13, 3, 11).SC = U(1, 5, 11).SC
        ' Thermodynamics pressure takes the thirteen Pa-based rows 0–12.
        For Unitindex = 0 To 12
            U(13, 4, Unitindex).SF = U(2, 7, Unitindex).SF : U(13, 4, Unitindex).LF = U(2, 7, Unitindex).LF : U(13, 4, Unitindex).SC = U(2, 7, Unitindex).SC
        Next
        ' Specific energy copies the Heat and Mass Transfer list, which is assigned earlier in
        ' this routine. 1 J/kg is the base in both.
        U(13, 5, 0).SF = U(5, 10, 0).SF : U(13, 5, 0).LF = U(5, 10, 0).LF : U(13, 5, 0).SC = U(5, 10, 0).SC
        U(13, 5, 1).SF = U(5, 10, 1).SF : U(13, 5, 1).LF = U(5, 10, 1).LF : U(13, 5, 1).SC = U(5, 10, 1).SC
        U(13, 5, 2).SF = U(5, 10, 2).SF : U(13, 5, 2).LF = U(5, 10, 2).LF : U(13, 5, 2).SC = U(5, 10, 2).SC
        U(13, 5, 3).SF = U(5, 10, 3).SF : U(13, 5, 3).LF = U(5, 10, 3).LF : U(13, 5, 3).SC = U(5, 10, 3).SC
        U(13, 5, 4).SF = U(5, 10, 4).SF : U(13, 5, 4).LF = U(5, 10, 4).LF : U(13, 5, 4).SC = U(5, 10, 4).SC
        U(13, 5, 5).SF = U(5, 10, 5).SF : U(13, 5, 5).LF = U(5, 10, 5).LF : U(13, 5, 5).SC = U(5, 10, 5).SC
        U(13, 5, 6).SF = U(5, 10, 6).SF : U(13, 5, 6).LF = U(5, 10, 6).LF : U(13, 5, 6).SC = U(5, 10, 6).SC
        U(13, 5, 7).SF = U(5, 10, 7).SF : U(13, 5, 7).LF = U(5, 10, 7).LF : U(13, 5, 7).SC = U(5, 10, 7).SC
        U(13, 5, 8).SF = U(5, 10, 8).SF : U(13, 5, 8).LF = U(5, 10, 8).LF : U(13, 5, 8).SC = U(5, 10, 8).SC
        U(13, 5, 9).SF = U(5, 10, 9).SF : U(13, 5, 9).LF = U(5, 10, 9).LF : U(13, 5, 9).SC = U(5, 10, 9).SC
        U(13, 5, 10).SF = U(5, 10, 10).SF : U(13, 5, 10).LF = U(5, 10, 10).LF : U(13, 5, 10).SC = U(5, 10, 10).SC
        ' Base J/kg-K. 1 J/kg-K = 0.001 kJ/kg-K = 1/4184 = 0.000239 kcal/kg-K.
        U(13, 6, 0).SF = "Btu/lbm-" & Chr(176) & "R" : U(13, 6, 0).LF = "British thermal unit (It)/pound mass degree Rankine" : U(13, 6, 0).SC = 0.0002390057361376673
        ' A calorie per gram-kelvin equals a kilocalorie per kilogram-kelvin, so the two rows hold
        ' the same factor, 0.000239.
        U(13, 6, 1).SF = "cal/g-K" : U(13, 6, 1).LF = "calorie/gram-Kelvin" : U(13, 6, 1).SC = 0.0002390057361376673
        U(13, 6, 2).SF = "J/g-K" : U(13, 6, 2).LF = "Joule/gram-Kelvin" : U(13, 6, 2).SC = 0.001
        U(13, 6, 3).SF = "J/kg-K" : U(13, 6, 3).LF = "Joule/kilogram-Kelvin" : U(13, 6, 3).SC = 1
        U(13, 6, 4).SF = "kcal/kg-K" : U(13, 6, 4).LF = "kilocalorie/kilogram-Kelvin" : U(13, 6, 4).SC = 0.0002390057361376673
        ' 1 J/kg-K is 0.001 kJ/kg-K, the same factor as J/g-K at index 2.
        U(13, 6, 5).SF = "kj/kg-K" : U(13, 6, 5).LF = "kilojoule/kilogram-Kelvin" : U(13, 6, 5).SC = 0.001
        ' Specific heat reuses the specific entropy rows just above, which must stay assigned
        ' first for the copy to see them.
        U(13, 7, 0).SF = U(13, 6, 0).SF : U(13, 7, 0).LF = U(13, 6, 0).LF : U(13, 7, 0).SC = U(13, 6, 0).SC
        U(13, 7, 1).SF = U(13, 6, 1).SF : U(13, 7, 1).LF = U(13, 6, 1).LF : U(13, 7, 1).SC = U(13, 6, 1).SC
        U(13, 7, 2).SF = U(13, 6, 2).SF : U(13, 7, 2).LF = U(13, 6, 2).LF : U(13, 7, 2).SC = U(13, 6, 2).SC
        U(13, 7, 3).SF = U(13, 6, 3).SF : U(13, 7, 3).LF = U(13, 6, 3).LF : U(13, 7, 3).SC = U(13, 6, 3).SC
        U(13, 7, 4).SF = U(13, 6, 4).SF : U(13, 7, 4).LF = U(13, 6, 4).LF : U(13, 7, 4).SC = U(13, 6, 4).SC
        U(13, 7, 5).SF = U(13, 6, 5).SF : U(13, 7, 5).LF = U(13, 6, 5).LF : U(13, 7, 5).SC = U(13, 6, 5).SC
        ' Base m³/kg. 1 m³/kg = 1000 cm³/g = 16.018 ft³/lb.
        U(13, 8, 0).SF = "cm" & Chr(179) & "/g" : U(13, 8, 0).LF = "cubic centimeter/gram" : U(13, 8, 0).SC = 1000
        U(13, 8, 1).SF = "ft" & Chr(179) & "/lb" : U(13, 8, 1).LF = "cubic foot/pound" : U(13, 8, 1).SC = 16.01846443340014
        ' A cubic foot per ounce is the per-pound figure divided by 16: 16.0185 / 16 = 1.00115.
        U(13, 8, 2).SF = "ft" & Chr(179) & "/oz" : U(13, 8, 2).LF = "cubic foot/ounce" : U(13, 8, 2).SC = 1.0011540270875088
        ' 1728 cubic inches to the cubic foot give 16.0185 × 1728 = 27,679.9 in³/lb. Per ounce
        ' that is / 16 = 1730.0.
        U(13, 8, 3).SF = "in" & Chr(179) & "/lb" : U(13, 8, 3).LF = "cubic inch/pound" : U(13, 8, 3).SC = 27679.90654091544
        U(13, 8, 4).SF = "in" & Chr(179) & "/oz" : U(13, 8, 4).LF = "cubic inch/ounce" : U(13, 8, 4).SC = 1729.994158807215
        U(13, 8, 5).SF = "m" & Chr(179) & "/g" : U(13, 8, 5).LF = "cubic meter/gram" : U(13, 8, 5).SC = 0.001
        U(13, 8, 6).SF = "m" & Chr(179) & "/kg" : U(13, 8, 6).LF = "cubic meter/kilogram" : U(13, 8, 6).SC = 1
        ' Thermodynamics temperature uses the same °C, °F, K, °R order, so its unit index works as
        ' the Tempscale and Tempoffset row or column.
        U(13, 9, 0).SF = Chr(176) & "C" : U(13, 9, 0).LF = "degree Celsius" : U(13, 9, 0).SC = 1
        U(13, 9, 1).SF = Chr(176) & "F" : U(13, 9, 1).LF = "degree Fahrenheit" : U(13, 9, 1).SC = 1.8
        U(13, 9, 2).SF = "K" : U(13, 9, 2).LF = "Kelvin" : U(13, 9, 2).SC = 1.0000000000001
        U(13, 9, 3).SF = Chr(176) & "R" : U(13, 9, 3).LF = "degree Rankine" : U(13, 9, 3).SC = 1.8
        ' In this interval list both °C and K hold exactly 1, while the Chemistry and Heat and
        ' Mass Transfer difference lists give °C 1.0000000000001. A 10 K interval to °C is 10 × 1
        ' / 1 = 10 here.
        U(13, 10, 0).SF = Chr(176) & "C" : U(13, 10, 0).LF = "degree Celsius" : U(13, 10, 0).SC = 1
        U(13, 10, 1).SF = Chr(176) & "F" : U(13, 10, 1).LF = "degree Fahrenheit" : U(13, 10, 1).SC = 1.8
        U(13, 10, 2).SF = "K" : U(13, 10, 2).LF = "Kelvin" : U(13, 10, 2).SC = 1
        U(13, 10, 3).SF = Chr(176) & "R" : U(13, 10, 3).LF = "degree Rankine" : U(13, 10, 3).SC = 1.8
        ' Copies the Fluid Mechanics volume flow rows, base m³/s.
        U(13, 11, 0).SF = U(4, 9, 0).SF : U(13, 11, 0).LF = U(4, 9, 0).LF : U(13, 11, 0).SC = U(4, 9, 0).SC
        U(13, 11, 1).SF = U(4, 9, 1).SF : U(13, 11, 1).LF = U(4, 9, 1).LF : U(13, 11, 1).SC = U(4, 9, 1).SC
        U(13, 11, 2).SF = U(4, 9, 2).SF : U(13, 11, 2).LF = U(4, 9, 2).LF : U(13, 11, 2).SC = U(4, 9, 2).SC
        U(13, 11, 3).SF = U(4, 9, 3).SF : U(13, 11, 3).LF = U(4, 9, 3).LF : U(13, 11, 3).SC = U(4, 9, 3).SC
        U(13, 11, 4).SF = U(4, 9, 4).SF : U(13, 11, 4).LF = U(4, 9, 4).LF : U(13, 11, 4).SC = U(4, 9, 4).SC
        U(13, 11, 5).SF = U(4, 9, 5).SF : U(13, 11, 5).LF = U(4, 9, 5).LF : U(13, 11, 5).SC = U(4, 9, 5).SC
        U(13, 11, 6).SF = U(4, 9, 6).SF : U(13, 11, 6).LF = U(4, 9, 6).LF : U(13, 11, 6).SC = U(4, 9, 6).SC
        U(13, 11, 7).SF = U(4, 9, 7).SF : U(13, 11, 7).LF = U(4, 9, 7).LF : U(13, 11, 7).SC = U(4, 9, 7).SC
        U(13, 11, 8).SF = U(4, 9, 8).SF : U(13, 11, 8).LF = U(4, 9, 8).LF : U(13, 11, 8).SC = U(4, 9, 8).SC
        U(13, 11, 9).SF = U(4, 9, 9).SF : U(13, 11, 9).LF = U(4, 9, 9).LF : U(13, 11, 9).SC = U(4, 9, 9).SC
        U(13, 11, 10).SF = U(4, 9, 10).SF : U(13, 11, 10).LF = U(4, 9, 10).LF : U(13, 11, 10).SC = U(4, 9, 10).SC
        ' The last row copied is index 11, the final Fluid Mechanics volume flow unit (cubic yard
        ' per minute, 78.477 per m³/s). After it, every table in this routine has been written.
        U(13, 11, 11).SF = U(4, 9, 11).SF : U(13, 11, 11).LF = U(4, 9, 11).LF : U(13, 11, 11).SC = U(4, 9, 11).SC

    End Sub
End Module
