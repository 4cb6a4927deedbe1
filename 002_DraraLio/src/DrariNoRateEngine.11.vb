' Builds one flat table of rating factors by calling the engine's factor getters for each listed
' option value and returning their results as rows. Every row carries a State label, a factor
' group Name, an option Item, an Age for the age-banded factors, and the Factor itself. Calculate
' is run on a single Inputs object first with Alabama, then again with Florida and then
' California. Every getter call is made only after the most recent of those runs. National rows
' come first, then blocks of state rows that either pass a different state to a getter or follow a
' different Calculate run. Rows are only appended and never sorted, so the table's order is the
' order of the code.
Option Strict On
Option Explicit On

Imports System.Configuration.ConfigurationManager

Partial Public Class DrariNoRateEngine

   ''' <summary>
   ''' Returns a new DataTable holding 3,516 rows: 75 age loops of 45 rows each, plus 141 single
   ''' rows. Each block creates a row with NewRow, fills the label columns and the Factor, then
   ''' attaches the row with Rows.Add. No primary key, unique constraint or sort is set, so the
   ''' table accepts every row as given, duplicates included. Lookups by State, Name, Item and Age
   ''' are left entirely to the caller.
   ''' </summary>
   Public Function DumpCoreRates() As DataTable

      ' Both variables only ever hold age offsets from 0 to 44, so Short is wide enough. Offsets
      ' are passed to the getters as they are, while the Age column gets the offset plus
      ' START_AGE. sYears is used by the National benefit loops and sAge by every other loop.
      Dim sAge, sYears As Short
      ' One variable is reused for every row. Each NewRow call returns a fresh, detached row, and
      ' Rows.Add attaches it before the reference is replaced. Each row therefore holds only the
      ' values set between those two calls. Columns not set in a block, usually Age, stay DBNull.
      Dim oRow As DataRow

      ' Assigning to the function name sets the return value. DrariNoCoreRates is the name the table
      ' carries in a DataSet or XML export.
      DumpCoreRates = New DataTable("DrariNoCoreRates")
      ' A single Inputs instance feeds all three Calculate calls in this method. Only its State is
      ' ever changed here. Every other property keeps whatever value the Inputs constructor gives
      ' it, for all three runs.
      Dim oInputs As New Inputs
      ' The rows built after this run are labelled "National" even though Alabama is the state set
      ' here. Most getters below also receive Enums.State.Alabama as their explicit state
      ' argument. To change the baseline state, both this assignment and those arguments would
      ' have to move together.
      oInputs.State = Enums.State.Alabama
      ' Calculate runs here, before any getter, and again at the Florida and California sections
      ' further down. Every getter call between two Calculate calls therefore follows the earlier
      ' of the two. Moving a block across one of those calls changes which run precedes it.
      Calculate(oInputs)

      ' The five columns are defined before the first NewRow call so that every row is created
      ' with the full schema. A row created before its columns existed would not carry them.
      ' Column order here is also the column order of any export of the table.
      With DumpCoreRates
         .Columns.Add("State", GetType(String))
         .Columns.Add("Name", GetType(String))
         .Columns.Add("Item", GetType(String))
         ' Age is filled only by the age-banded loops, with offset plus START_AGE. Flat factors
         ' such as Married, Mode or Elim leave it DBNull. A reader must treat DBNull as "applies
         ' at any age" rather than as a missing value.
         .Columns.Add("Age", GetType(Decimal))
         ' Factor is typed Decimal, so each getter result is converted to Decimal when it is
         ' assigned through Item. A value that cannot convert to Decimal raises an exception at
         ' the assignment, and the row is then never added.
         .Columns.Add("Factor", GetType(Decimal))
      End With

      ' The Married group has four rows, one per Enums.Married value listed: two insured married,
      ' one insured married, two insured household, and one insured single. getMarriedFactor
      ' receives only the enum value, with no state or age argument.
      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Married"
      oRow.Item("Item") = "MarriedTwoInsured"
      ' The Item text is typed by hand to match the enum member name, here "MarriedTwoInsured".
      ' Renaming an enum member does not update the Item string, so the label and the value passed
      ' to the getter can drift apart unless both are edited together.
      oRow.Item("Factor") = getMarriedFactor(Enums.Married.MarriedTwoInsured)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Married"
      oRow.Item("Item") = "MarriedOneInsured"
      oRow.Item("Factor") = getMarriedFactor(Enums.Married.MarriedOneInsured)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Married"
      oRow.Item("Item") = "HouseholdTwoInsured"
      oRow.Item("Factor") = getMarriedFactor(Enums.Married.HouseholdTwoInsured)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Married"
      oRow.Item("Item") = "SingleOneInsured"
      oRow.Item("Factor") = getMarriedFactor(Enums.Married.SingleOneInsured)
      DumpCoreRates.Rows.Add(oRow)

      ' The Group section has four rows: None, Percent5, Percent10 and Percent15. getGroupFactor
      ' takes only the enum value. The Wisconsin inflation rows further down are the only place in
      ' this method where a Group value other than None is passed to another getter.
      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Group"
      oRow.Item("Item") = "None"
      oRow.Item("Factor") = getGroupFactor(Enums.Group.None)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Group"
      oRow.Item("Item") = "Percent5"
      oRow.Item("Factor") = getGroupFactor(Enums.Group.Percent5)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Group"
      oRow.Item("Item") = "Percent10"
      oRow.Item("Factor") = getGroupFactor(Enums.Group.Percent10)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Group"
      oRow.Item("Item") = "Percent15"
      oRow.Item("Factor") = getGroupFactor(Enums.Group.Percent15)
      DumpCoreRates.Rows.Add(oRow)

      ' The Rateclass section has four rows, one for each listed class: ClassPreferred,
      ' ClassSelect, ClassI and ClassII. getRateclassFactor takes only the class enum, so these
      ' rows exist once and are never repeated per state.
      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Rateclass"
      oRow.Item("Item") = "ClassPreferred"
      oRow.Item("Factor") = getRateclassFactor(Enums.Rateclass.ClassPreferred)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Rateclass"
      oRow.Item("Item") = "ClassSelect"
      oRow.Item("Factor") = getRateclassFactor(Enums.Rateclass.ClassSelect)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Rateclass"
      oRow.Item("Item") = "ClassI"
      oRow.Item("Factor") = getRateclassFactor(Enums.Rateclass.ClassI)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Rateclass"
      oRow.Item("Item") = "ClassII"
      oRow.Item("Factor") = getRateclassFactor(Enums.Rateclass.ClassII)
      DumpCoreRates.Rows.Add(oRow)

      ' The Mode section has ten rows: Annual, SemiAnnual, Quarterly, Monthly, and payment counts
      ' of 9, 10, 11, 24, 26 and 52. Like the sections above, these are flat rows with no Age, and
      ' getModeFactor takes no state.
      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Mode"
      oRow.Item("Item") = "Annual"
      oRow.Item("Factor") = getModeFactor(Enums.Mode.Annual)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Mode"
      oRow.Item("Item") = "SemiAnnual"
      oRow.Item("Factor") = getModeFactor(Enums.Mode.SemiAnnual)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Mode"
      oRow.Item("Item") = "Quarterly"
      oRow.Item("Factor") = getModeFactor(Enums.Mode.Quarterly)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Mode"
      oRow.Item("Item") = "Monthly"
      oRow.Item("Factor") = getModeFactor(Enums.Mode.Monthly)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Mode"
      oRow.Item("Item") = "Payments9"
      oRow.Item("Factor") = getModeFactor(Enums.Mode.Payments9)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Mode"
      oRow.Item("Item") = "Payments10"
      oRow.Item("Factor") = getModeFactor(Enums.Mode.Payments10)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Mode"
      oRow.Item("Item") = "Payments11"
      oRow.Item("Factor") = getModeFactor(Enums.Mode.Payments11)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Mode"
      oRow.Item("Item") = "Payments24"
      oRow.Item("Factor") = getModeFactor(Enums.Mode.Payments24)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Mode"
      oRow.Item("Item") = "Payments26"
      oRow.Item("Factor") = getModeFactor(Enums.Mode.Payments26)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Mode"
      oRow.Item("Item") = "Payments52"
      oRow.Item("Factor") = getModeFactor(Enums.Mode.Payments52)
      DumpCoreRates.Rows.Add(oRow)

      ' The Benefit section emits seven loops of 45 rows, 315 rows in all, one loop per benefit
      ' period: Years2, Years3, Years4, Years5, Years6, Years8 and Unlimited. The loop bounds 0 To
      ' 44 are inclusive, which gives 45 ages per option.
      For sYears = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "National"
         oRow.Item("Name") = "Benefit"
         oRow.Item("Item") = "Years2"
         ' The stored Age is START_AGE plus the offset. Offset 0 gives START_AGE and offset 44
         ' gives START_AGE + 44. The getter on the next line receives the raw offset, not this
         ' sum.
         oRow.Item("Age") = sYears + START_AGE
         ' getBenefitFactor is given the zero-based offset sYears and the benefit period. The same
         ' calls are repeated later under the Florida label after a Florida Calculate run. That
         ' repeat is how Florida benefit values are captured separately, since this getter takes
         ' no state argument.
         oRow.Item("Factor") = getBenefitFactor(sYears, Enums.Benefit.Years2)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sYears = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "National"
         oRow.Item("Name") = "Benefit"
         oRow.Item("Item") = "Years3"
         oRow.Item("Age") = sYears + START_AGE
         oRow.Item("Factor") = getBenefitFactor(sYears, Enums.Benefit.Years3)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sYears = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "National"
         oRow.Item("Name") = "Benefit"
         oRow.Item("Item") = "Years4"
         oRow.Item("Age") = sYears + START_AGE
         oRow.Item("Factor") = getBenefitFactor(sYears, Enums.Benefit.Years4)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sYears = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "National"
         oRow.Item("Name") = "Benefit"
         oRow.Item("Item") = "Years5"
         oRow.Item("Age") = sYears + START_AGE
         oRow.Item("Factor") = getBenefitFactor(sYears, Enums.Benefit.Years5)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sYears = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "National"
         oRow.Item("Name") = "Benefit"
         oRow.Item("Item") = "Years6"
         oRow.Item("Age") = sYears + START_AGE
         oRow.Item("Factor") = getBenefitFactor(sYears, Enums.Benefit.Years6)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sYears = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "National"
         oRow.Item("Name") = "Benefit"
         oRow.Item("Item") = "Years8"
         oRow.Item("Age") = sYears + START_AGE
         oRow.Item("Factor") = getBenefitFactor(sYears, Enums.Benefit.Years8)
         DumpCoreRates.Rows.Add(oRow)
      Next

      ' Unlimited is the last benefit option dumped. It follows the same 45-row pattern as the
      ' fixed-year periods, so this loop ends the 315-row Benefit section.
      For sYears = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "National"
         oRow.Item("Name") = "Benefit"
         oRow.Item("Item") = "Unlimited"
         oRow.Item("Age") = sYears + START_AGE
         oRow.Item("Factor") = getBenefitFactor(sYears, Enums.Benefit.Unlimited)
         DumpCoreRates.Rows.Add(oRow)
      Next

      ' The Elim section has nine flat rows for day counts 0, 15, 20, 30, 60, 90, 100, 180 and
      ' 365. The ZeroDay sections below reuse the same nine Elim values. The day lists must be
      ' kept in step if one of them gains or loses an option.
      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Elim"
      oRow.Item("Item") = "Days0"
      oRow.Item("Factor") = getElimFactor(Enums.Elim.Days0)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Elim"
      oRow.Item("Item") = "Days15"
      oRow.Item("Factor") = getElimFactor(Enums.Elim.Days15)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Elim"
      oRow.Item("Item") = "Days20"
      oRow.Item("Factor") = getElimFactor(Enums.Elim.Days20)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Elim"
      oRow.Item("Item") = "Days30"
      oRow.Item("Factor") = getElimFactor(Enums.Elim.Days30)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Elim"
      oRow.Item("Item") = "Days60"
      oRow.Item("Factor") = getElimFactor(Enums.Elim.Days60)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Elim"
      oRow.Item("Item") = "Days90"
      oRow.Item("Factor") = getElimFactor(Enums.Elim.Days90)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Elim"
      oRow.Item("Item") = "Days100"
      oRow.Item("Factor") = getElimFactor(Enums.Elim.Days100)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Elim"
      oRow.Item("Item") = "Days180"
      oRow.Item("Factor") = getElimFactor(Enums.Elim.Days180)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Elim"
      oRow.Item("Item") = "Days365"
      oRow.Item("Factor") = getElimFactor(Enums.Elim.Days365)
      DumpCoreRates.Rows.Add(oRow)

      ' The Restore section has seven rows, one per benefit period, all with Restore.Yes. The Item
      ' column holds the benefit period name, not the Restore value. No row is written for
      ' Restore.None.
      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Restore"
      oRow.Item("Item") = "Years2"
      ' getRestoreFactor receives both the Restore choice and the benefit period. The Item label
      ' therefore comes from the second argument, so "Years2" here means Restore.Yes on a two-year
      ' benefit.
      oRow.Item("Factor") = getRestoreFactor(Enums.Restore.Yes, Enums.Benefit.Years2)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Restore"
      oRow.Item("Item") = "Years3"
      oRow.Item("Factor") = getRestoreFactor(Enums.Restore.Yes, Enums.Benefit.Years3)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Restore"
      oRow.Item("Item") = "Years4"
      oRow.Item("Factor") = getRestoreFactor(Enums.Restore.Yes, Enums.Benefit.Years4)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Restore"
      oRow.Item("Item") = "Years5"
      oRow.Item("Factor") = getRestoreFactor(Enums.Restore.Yes, Enums.Benefit.Years5)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Restore"
      oRow.Item("Item") = "Years6"
      oRow.Item("Factor") = getRestoreFactor(Enums.Restore.Yes, Enums.Benefit.Years6)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Restore"
      oRow.Item("Item") = "Years8"
      oRow.Item("Factor") = getRestoreFactor(Enums.Restore.Yes, Enums.Benefit.Years8)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Restore"
      oRow.Item("Item") = "Unlimited"
      oRow.Item("Factor") = getRestoreFactor(Enums.Restore.Yes, Enums.Benefit.Unlimited)
      DumpCoreRates.Rows.Add(oRow)

      ' The Ntq section has two flat rows, None and Yes. Separately, every inflation call below
      ' passes Enums.Ntq.None, so the inflation rows reflect only the None case of this option.
      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Ntq"
      oRow.Item("Item") = "None"
      oRow.Item("Factor") = getNtqFactor(Enums.Ntq.None)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Ntq"
      oRow.Item("Item") = "Yes"
      oRow.Item("Factor") = getNtqFactor(Enums.Ntq.Yes)
      DumpCoreRates.Rows.Add(oRow)

      ' The National Inflation section has fourteen loops of 45 rows, 630 rows in all. The options
      ' are None, Gpo, Simple5, Compound5, Compound45, Compound4, Compound35, Compound3,
      ' Compound25, Years10Compound5, Years20Compound5, StepRate5, StepRate4 and StepRate3.
      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "National"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "None"
         oRow.Item("Age") = sAge + START_AGE
         ' Four of getInflationFactor's six arguments are held fixed for the National rows:
         ' Ntq.None, Group.None, State.Alabama and Product.Universal. Only the age offset and the
         ' inflation option vary. The Louisiana, Wisconsin, Florida and California blocks change
         ' some of these fixed arguments.
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Alabama, Enums.Product.Universal, sAge, Enums.Inflation.None)
         DumpCoreRates.Rows.Add(oRow)
      Next

      ' Gpo is dumped per age like the other inflation options, even though it is a separate kind
      ' of option. Every inflation item gets the same 45-row shape, whether or not its factor
      ' varies by age.
      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "National"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Gpo"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Alabama, Enums.Product.Universal, sAge, Enums.Inflation.Gpo)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "National"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Simple5"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Alabama, Enums.Product.Universal, sAge, Enums.Inflation.Simple5)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "National"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Compound5"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Alabama, Enums.Product.Universal, sAge, Enums.Inflation.Compound5)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "National"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Compound45"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Alabama, Enums.Product.Universal, sAge, Enums.Inflation.Compound45)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "National"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Compound4"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Alabama, Enums.Product.Universal, sAge, Enums.Inflation.Compound4)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "National"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Compound35"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Alabama, Enums.Product.Universal, sAge, Enums.Inflation.Compound35)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "National"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Compound3"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Alabama, Enums.Product.Universal, sAge, Enums.Inflation.Compound3)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "National"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Compound25"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Alabama, Enums.Product.Universal, sAge, Enums.Inflation.Compound25)
         DumpCoreRates.Rows.Add(oRow)
      Next

      ' Years10Compound5 and Years20Compound5 appear in the National set. Florida later repeats
      ' both, Wisconsin-WISE repeats both, and California repeats only Years20Compound5.
      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "National"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Years10Compound5"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Alabama, Enums.Product.Universal, sAge, Enums.Inflation.Years10Compound5)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "National"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Years20Compound5"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Alabama, Enums.Product.Universal, sAge, Enums.Inflation.Years20Compound5)
         DumpCoreRates.Rows.Add(oRow)
      Next

      ' The three StepRate options, 5, 4 and 3, appear only in the National section. No state
      ' block below repeats them.
      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "National"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "StepRate5"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Alabama, Enums.Product.Universal, sAge, Enums.Inflation.StepRate5)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "National"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "StepRate4"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Alabama, Enums.Product.Universal, sAge, Enums.Inflation.StepRate4)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "National"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "StepRate3"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Alabama, Enums.Product.Universal, sAge, Enums.Inflation.StepRate3)
         DumpCoreRates.Rows.Add(oRow)
      Next

      ' The National ZeroDay section has nine rows, one per Elim day count, each with ZeroDay.Yes
      ' and State.Alabama. The Item column holds the Elim value, so "Days0" means ZeroDay on a
      ' zero-day elimination.
      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "ZeroDay"
      oRow.Item("Item") = "Days0"
      ' getZeroDayFactor takes a state, the ZeroDay choice and the Elim period. Massachusetts and
      ' Connecticut get their own nine-row copies below by changing only the first argument.
      oRow.Item("Factor") = getZeroDayFactor(Enums.State.Alabama, Enums.ZeroDay.Yes, Enums.Elim.Days0)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "ZeroDay"
      oRow.Item("Item") = "Days15"
      oRow.Item("Factor") = getZeroDayFactor(Enums.State.Alabama, Enums.ZeroDay.Yes, Enums.Elim.Days15)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "ZeroDay"
      oRow.Item("Item") = "Days20"
      oRow.Item("Factor") = getZeroDayFactor(Enums.State.Alabama, Enums.ZeroDay.Yes, Enums.Elim.Days20)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "ZeroDay"
      oRow.Item("Item") = "Days30"
      oRow.Item("Factor") = getZeroDayFactor(Enums.State.Alabama, Enums.ZeroDay.Yes, Enums.Elim.Days30)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "ZeroDay"
      oRow.Item("Item") = "Days60"
      oRow.Item("Factor") = getZeroDayFactor(Enums.State.Alabama, Enums.ZeroDay.Yes, Enums.Elim.Days60)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "ZeroDay"
      oRow.Item("Item") = "Days90"
      oRow.Item("Factor") = getZeroDayFactor(Enums.State.Alabama, Enums.ZeroDay.Yes, Enums.Elim.Days90)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "ZeroDay"
      oRow.Item("Item") = "Days100"
      oRow.Item("Factor") = getZeroDayFactor(Enums.State.Alabama, Enums.ZeroDay.Yes, Enums.Elim.Days100)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "ZeroDay"
      oRow.Item("Item") = "Days180"
      oRow.Item("Factor") = getZeroDayFactor(Enums.State.Alabama, Enums.ZeroDay.Yes, Enums.Elim.Days180)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "ZeroDay"
      oRow.Item("Item") = "Days365"
      oRow.Item("Factor") = getZeroDayFactor(Enums.State.Alabama, Enums.ZeroDay.Yes, Enums.Elim.Days365)
      DumpCoreRates.Rows.Add(oRow)

      '
      '
      ' Exception for Massachusetts
      '
      oRow = DumpCoreRates.NewRow()
      ' These Massachusetts rows repeat the nine National ZeroDay calls, passing
      ' Enums.State.Massachusetts instead of Alabama. The State column uses the spelled-out state
      ' name, and the other columns match the National rows exactly.
      oRow.Item("State") = "Massachusetts"
      oRow.Item("Name") = "ZeroDay"
      oRow.Item("Item") = "Days0"
      oRow.Item("Factor") = getZeroDayFactor(Enums.State.Massachusetts, Enums.ZeroDay.Yes, Enums.Elim.Days0)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "Massachusetts"
      oRow.Item("Name") = "ZeroDay"
      oRow.Item("Item") = "Days15"
      oRow.Item("Factor") = getZeroDayFactor(Enums.State.Massachusetts, Enums.ZeroDay.Yes, Enums.Elim.Days15)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "Massachusetts"
      oRow.Item("Name") = "ZeroDay"
      oRow.Item("Item") = "Days20"
      oRow.Item("Factor") = getZeroDayFactor(Enums.State.Massachusetts, Enums.ZeroDay.Yes, Enums.Elim.Days20)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "Massachusetts"
      oRow.Item("Name") = "ZeroDay"
      oRow.Item("Item") = "Days30"
      oRow.Item("Factor") = getZeroDayFactor(Enums.State.Massachusetts, Enums.ZeroDay.Yes, Enums.Elim.Days30)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "Massachusetts"
      oRow.Item("Name") = "ZeroDay"
      oRow.Item("Item") = "Days60"
      oRow.Item("Factor") = getZeroDayFactor(Enums.State.Massachusetts, Enums.ZeroDay.Yes, Enums.Elim.Days60)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "Massachusetts"
      oRow.Item("Name") = "ZeroDay"
      oRow.Item("Item") = "Days90"
      oRow.Item("Factor") = getZeroDayFactor(Enums.State.Massachusetts, Enums.ZeroDay.Yes, Enums.Elim.Days90)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "Massachusetts"
      oRow.Item("Name") = "ZeroDay"
      oRow.Item("Item") = "Days100"
      oRow.Item("Factor") = getZeroDayFactor(Enums.State.Massachusetts, Enums.ZeroDay.Yes, Enums.Elim.Days100)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "Massachusetts"
      oRow.Item("Name") = "ZeroDay"
      oRow.Item("Item") = "Days180"
      oRow.Item("Factor") = getZeroDayFactor(Enums.State.Massachusetts, Enums.ZeroDay.Yes, Enums.Elim.Days180)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "Massachusetts"
      oRow.Item("Name") = "ZeroDay"
      oRow.Item("Item") = "Days365"
      oRow.Item("Factor") = getZeroDayFactor(Enums.State.Massachusetts, Enums.ZeroDay.Yes, Enums.Elim.Days365)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      ' The Connecticut ZeroDay rows follow the same nine-value pattern with
      ' Enums.State.Connecticut. Unlike Massachusetts, this block has no section comment above it;
      ' it still belongs to the ZeroDay exceptions.
      oRow.Item("State") = "Connecticut"
      oRow.Item("Name") = "ZeroDay"
      oRow.Item("Item") = "Days0"
      oRow.Item("Factor") = getZeroDayFactor(Enums.State.Connecticut, Enums.ZeroDay.Yes, Enums.Elim.Days0)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "Connecticut"
      oRow.Item("Name") = "ZeroDay"
      oRow.Item("Item") = "Days15"
      oRow.Item("Factor") = getZeroDayFactor(Enums.State.Connecticut, Enums.ZeroDay.Yes, Enums.Elim.Days15)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "Connecticut"
      oRow.Item("Name") = "ZeroDay"
      oRow.Item("Item") = "Days20"
      oRow.Item("Factor") = getZeroDayFactor(Enums.State.Connecticut, Enums.ZeroDay.Yes, Enums.Elim.Days20)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "Connecticut"
      oRow.Item("Name") = "ZeroDay"
      oRow.Item("Item") = "Days30"
      oRow.Item("Factor") = getZeroDayFactor(Enums.State.Connecticut, Enums.ZeroDay.Yes, Enums.Elim.Days30)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "Connecticut"
      oRow.Item("Name") = "ZeroDay"
      oRow.Item("Item") = "Days60"
      oRow.Item("Factor") = getZeroDayFactor(Enums.State.Connecticut, Enums.ZeroDay.Yes, Enums.Elim.Days60)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "Connecticut"
      oRow.Item("Name") = "ZeroDay"
      oRow.Item("Item") = "Days90"
      oRow.Item("Factor") = getZeroDayFactor(Enums.State.Connecticut, Enums.ZeroDay.Yes, Enums.Elim.Days90)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "Connecticut"
      oRow.Item("Name") = "ZeroDay"
      oRow.Item("Item") = "Days100"
      oRow.Item("Factor") = getZeroDayFactor(Enums.State.Connecticut, Enums.ZeroDay.Yes, Enums.Elim.Days100)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "Connecticut"
      oRow.Item("Name") = "ZeroDay"
      oRow.Item("Item") = "Days180"
      oRow.Item("Factor") = getZeroDayFactor(Enums.State.Connecticut, Enums.ZeroDay.Yes, Enums.Elim.Days180)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "Connecticut"
      oRow.Item("Name") = "ZeroDay"
      oRow.Item("Item") = "Days365"
      oRow.Item("Factor") = getZeroDayFactor(Enums.State.Connecticut, Enums.ZeroDay.Yes, Enums.Elim.Days365)
      DumpCoreRates.Rows.Add(oRow)

      'National
      For sAge = 0 To 44
         ' The National Sbpn section has two loops of 45 rows, None and Yes. getSbpnFactor takes a
         ' state, the age offset and the option, and the National rows pass State.Alabama.
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "National"
         oRow.Item("Name") = "Sbpn"
         oRow.Item("Item") = "None"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getSbpnFactor(Enums.State.Alabama, sAge, Enums.Sbpn.None)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "National"
         oRow.Item("Name") = "Sbpn"
         oRow.Item("Item") = "Yes"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getSbpnFactor(Enums.State.Alabama, sAge, Enums.Sbpn.Yes)
         DumpCoreRates.Rows.Add(oRow)
      Next

      'Maryland
      For sAge = 0 To 44
         ' The Maryland Sbpn rows repeat both National loops with Enums.State.Maryland. That makes
         ' 90 more rows labelled "Maryland" with the same ages and items as the National set.
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Maryland"
         oRow.Item("Name") = "Sbpn"
         oRow.Item("Item") = "None"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getSbpnFactor(Enums.State.Maryland, sAge, Enums.Sbpn.None)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Maryland"
         oRow.Item("Name") = "Sbpn"
         oRow.Item("Item") = "Yes"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getSbpnFactor(Enums.State.Maryland, sAge, Enums.Sbpn.Yes)
         DumpCoreRates.Rows.Add(oRow)
      Next

      ' The Survive section has four flat rows: None, Years7, Years8 and Years10. getSurviveFactor
      ' takes only the enum value, so there are no state copies.
      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Survive"
      oRow.Item("Item") = "None"
      oRow.Item("Factor") = getSurviveFactor(Enums.Survive.None)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Survive"
      oRow.Item("Item") = "Years7"
      oRow.Item("Factor") = getSurviveFactor(Enums.Survive.Years7)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Survive"
      oRow.Item("Item") = "Years8"
      oRow.Item("Factor") = getSurviveFactor(Enums.Survive.Years8)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Survive"
      oRow.Item("Item") = "Years10"
      oRow.Item("Factor") = getSurviveFactor(Enums.Survive.Years10)
      DumpCoreRates.Rows.Add(oRow)

      ' The Rop section has four loops of 45 rows: None, Full, LessClaims and BeforeAge65.
      ' getRopFactor takes only the age offset and the option, with no state argument.
      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "National"
         oRow.Item("Name") = "Rop"
         oRow.Item("Item") = "None"
         oRow.Item("Age") = sAge + START_AGE
         ' No state reaches getRopFactor. The only Rop rows with another label are the Florida
         ' BeforeAge65 rows, and they differ from these only by being built after the Florida
         ' Calculate run.
         oRow.Item("Factor") = getRopFactor(sAge, Enums.Rop.None)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "National"
         oRow.Item("Name") = "Rop"
         oRow.Item("Item") = "Full"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getRopFactor(sAge, Enums.Rop.Full)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "National"
         oRow.Item("Name") = "Rop"
         oRow.Item("Item") = "LessClaims"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getRopFactor(sAge, Enums.Rop.LessClaims)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "National"
         oRow.Item("Name") = "Rop"
         oRow.Item("Item") = "BeforeAge65"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getRopFactor(sAge, Enums.Rop.BeforeAge65)
         DumpCoreRates.Rows.Add(oRow)
      Next

      ' The National PayPeriod section has four loops: Lifetime, Pay10, Pay20 and PayTo65.
      ' getPayPeriodFactor receives a state, the age offset and the period. Texas, New Jersey and
      ' Florida each repeat some of these loops further down.
      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "National"
         oRow.Item("Name") = "PayPeriod"
         oRow.Item("Item") = "Lifetime"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getPayPeriodFactor(Enums.State.Alabama, sAge, Enums.PayPeriod.Lifetime)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "National"
         oRow.Item("Name") = "PayPeriod"
         oRow.Item("Item") = "Pay10"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getPayPeriodFactor(Enums.State.Alabama, sAge, Enums.PayPeriod.Pay10)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "National"
         oRow.Item("Name") = "PayPeriod"
         oRow.Item("Item") = "Pay20"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getPayPeriodFactor(Enums.State.Alabama, sAge, Enums.PayPeriod.Pay20)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "National"
         oRow.Item("Name") = "PayPeriod"
         oRow.Item("Item") = "PayTo65"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getPayPeriodFactor(Enums.State.Alabama, sAge, Enums.PayPeriod.PayTo65)
         DumpCoreRates.Rows.Add(oRow)
      Next

      ' The National MonthlyHhc section has two rows, None and Yes, both with State.Alabama.
      ' California is the only other state with MonthlyHhc rows, written at the end of the method.
      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "MonthlyHhc"
      oRow.Item("Item") = "None"
      oRow.Item("Factor") = getMonthlyHhcFactor(Enums.State.Alabama, Enums.MonthlyHhc.None)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "MonthlyHhc"
      oRow.Item("Item") = "Yes"
      oRow.Item("Factor") = getMonthlyHhcFactor(Enums.State.Alabama, Enums.MonthlyHhc.Yes)
      DumpCoreRates.Rows.Add(oRow)

      ' The National Indemnity section has four rows: None, NhfOnly, NhfAlf and NhfAlfHhc.
      ' getIndemnityFactor takes a state and the option. Oregon repeats the last three options but
      ' not None.
      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Indemnity"
      oRow.Item("Item") = "None"
      oRow.Item("Factor") = getIndemnityFactor(Enums.State.Alabama, Enums.Indemnity.None)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Indemnity"
      oRow.Item("Item") = "NhfOnly"
      oRow.Item("Factor") = getIndemnityFactor(Enums.State.Alabama, Enums.Indemnity.NhfOnly)
      DumpCoreRates.Rows.Add(oRow)


      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Indemnity"
      oRow.Item("Item") = "NhfAlf"
      oRow.Item("Factor") = getIndemnityFactor(Enums.State.Alabama, Enums.Indemnity.NhfAlf)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Indemnity"
      oRow.Item("Item") = "NhfAlfHhc"
      oRow.Item("Factor") = getIndemnityFactor(Enums.State.Alabama, Enums.Indemnity.NhfAlfHhc)
      DumpCoreRates.Rows.Add(oRow)


      ' The Security section has two flat rows, None and Yes. getSecurityFactor takes only the
      ' enum value.
      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Security"
      oRow.Item("Item") = "None"
      oRow.Item("Factor") = getSecurityFactor(Enums.Security.None)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Security"
      oRow.Item("Item") = "Yes"
      oRow.Item("Factor") = getSecurityFactor(Enums.Security.Yes)
      DumpCoreRates.Rows.Add(oRow)

      ' The Hhc section has six rows: Basic and Professional, each at 50, 100 and 150. The Cash
      ' sections below use the same six Hhc values as their Item labels.
      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Hhc"
      oRow.Item("Item") = "Basic50"
      oRow.Item("Factor") = getHhcFactor(Enums.Hhc.Basic50)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Hhc"
      oRow.Item("Item") = "Basic100"
      oRow.Item("Factor") = getHhcFactor(Enums.Hhc.Basic100)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Hhc"
      oRow.Item("Item") = "Basic150"
      oRow.Item("Factor") = getHhcFactor(Enums.Hhc.Basic150)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Hhc"
      oRow.Item("Item") = "Professional50"
      oRow.Item("Factor") = getHhcFactor(Enums.Hhc.Professional50)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Hhc"
      oRow.Item("Item") = "Professional100"
      oRow.Item("Factor") = getHhcFactor(Enums.Hhc.Professional100)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Hhc"
      oRow.Item("Item") = "Professional150"
      oRow.Item("Factor") = getHhcFactor(Enums.Hhc.Professional150)
      DumpCoreRates.Rows.Add(oRow)

      ' The Alf section has six rows for the listed percentages: 50, 60, 70, 75, 80 and 100.
      ' getAlfFactor takes only the enum value.
      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Alf"
      oRow.Item("Item") = "Percent50"
      oRow.Item("Factor") = getAlfFactor(Enums.Alf.Percent50)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Alf"
      oRow.Item("Item") = "Percent60"
      oRow.Item("Factor") = getAlfFactor(Enums.Alf.Percent60)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Alf"
      oRow.Item("Item") = "Percent70"
      oRow.Item("Factor") = getAlfFactor(Enums.Alf.Percent70)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Alf"
      oRow.Item("Item") = "Percent75"
      oRow.Item("Factor") = getAlfFactor(Enums.Alf.Percent75)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Alf"
      oRow.Item("Item") = "Percent80"
      oRow.Item("Factor") = getAlfFactor(Enums.Alf.Percent80)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Alf"
      oRow.Item("Item") = "Percent100"
      oRow.Item("Factor") = getAlfFactor(Enums.Alf.Percent100)
      DumpCoreRates.Rows.Add(oRow)

      ' The National Cash section has six rows, each with Cash.Yes, State.Alabama and one Hhc
      ' value. The Item column shows the Hhc value, so "Basic50" means cash on the Basic50 home
      ' care option. No row is written for Cash.None.
      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Cash"
      oRow.Item("Item") = "Basic50"
      oRow.Item("Factor") = getCashFactor(Enums.State.Alabama, Enums.Cash.Yes, Enums.Hhc.Basic50)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Cash"
      oRow.Item("Item") = "Basic100"
      oRow.Item("Factor") = getCashFactor(Enums.State.Alabama, Enums.Cash.Yes, Enums.Hhc.Basic100)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Cash"
      oRow.Item("Item") = "Basic150"
      oRow.Item("Factor") = getCashFactor(Enums.State.Alabama, Enums.Cash.Yes, Enums.Hhc.Basic150)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Cash"
      oRow.Item("Item") = "Professional50"
      oRow.Item("Factor") = getCashFactor(Enums.State.Alabama, Enums.Cash.Yes, Enums.Hhc.Professional50)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Cash"
      oRow.Item("Item") = "Professional100"
      oRow.Item("Factor") = getCashFactor(Enums.State.Alabama, Enums.Cash.Yes, Enums.Hhc.Professional100)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Cash"
      oRow.Item("Item") = "Professional150"
      oRow.Item("Factor") = getCashFactor(Enums.State.Alabama, Enums.Cash.Yes, Enums.Hhc.Professional150)
      DumpCoreRates.Rows.Add(oRow)

      ' The Massachusetts Cash rows repeat the six National calls with Enums.State.Massachusetts
      ' as the first argument. No section comment marks them; they follow the same pattern as the
      ' Massachusetts ZeroDay rows.
      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "Massachusetts"
      oRow.Item("Name") = "Cash"
      oRow.Item("Item") = "Basic50"
      oRow.Item("Factor") = getCashFactor(Enums.State.Massachusetts, Enums.Cash.Yes, Enums.Hhc.Basic50)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "Massachusetts"
      oRow.Item("Name") = "Cash"
      oRow.Item("Item") = "Basic100"
      oRow.Item("Factor") = getCashFactor(Enums.State.Massachusetts, Enums.Cash.Yes, Enums.Hhc.Basic100)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "Massachusetts"
      oRow.Item("Name") = "Cash"
      oRow.Item("Item") = "Basic150"
      oRow.Item("Factor") = getCashFactor(Enums.State.Massachusetts, Enums.Cash.Yes, Enums.Hhc.Basic150)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "Massachusetts"
      oRow.Item("Name") = "Cash"
      oRow.Item("Item") = "Professional50"
      oRow.Item("Factor") = getCashFactor(Enums.State.Massachusetts, Enums.Cash.Yes, Enums.Hhc.Professional50)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "Massachusetts"
      oRow.Item("Name") = "Cash"
      oRow.Item("Item") = "Professional100"
      oRow.Item("Factor") = getCashFactor(Enums.State.Massachusetts, Enums.Cash.Yes, Enums.Hhc.Professional100)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "Massachusetts"
      oRow.Item("Name") = "Cash"
      oRow.Item("Item") = "Professional150"
      oRow.Item("Factor") = getCashFactor(Enums.State.Massachusetts, Enums.Cash.Yes, Enums.Hhc.Professional150)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      ' The Connecticut Cash rows are the third copy of the six Cash calls, passing
      ' Enums.State.Connecticut. Massachusetts and Connecticut are the only states with their own
      ' Cash rows.
      oRow.Item("State") = "Connecticut"
      oRow.Item("Name") = "Cash"
      oRow.Item("Item") = "Basic50"
      oRow.Item("Factor") = getCashFactor(Enums.State.Connecticut, Enums.Cash.Yes, Enums.Hhc.Basic50)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "Connecticut"
      oRow.Item("Name") = "Cash"
      oRow.Item("Item") = "Basic100"
      oRow.Item("Factor") = getCashFactor(Enums.State.Connecticut, Enums.Cash.Yes, Enums.Hhc.Basic100)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "Connecticut"
      oRow.Item("Name") = "Cash"
      oRow.Item("Item") = "Basic150"
      oRow.Item("Factor") = getCashFactor(Enums.State.Connecticut, Enums.Cash.Yes, Enums.Hhc.Basic150)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "Connecticut"
      oRow.Item("Name") = "Cash"
      oRow.Item("Item") = "Professional50"
      oRow.Item("Factor") = getCashFactor(Enums.State.Connecticut, Enums.Cash.Yes, Enums.Hhc.Professional50)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "Connecticut"
      oRow.Item("Name") = "Cash"
      oRow.Item("Item") = "Professional100"
      oRow.Item("Factor") = getCashFactor(Enums.State.Connecticut, Enums.Cash.Yes, Enums.Hhc.Professional100)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "Connecticut"
      oRow.Item("Name") = "Cash"
      oRow.Item("Item") = "Professional150"
      oRow.Item("Factor") = getCashFactor(Enums.State.Connecticut, Enums.Cash.Yes, Enums.Hhc.Professional150)
      DumpCoreRates.Rows.Add(oRow)

      ' The Ssb section has seven rows, one per benefit period, all with Ssb.Yes, following the
      ' Restore pattern. The Item label is again the benefit period rather than the Ssb value.
      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Ssb"
      oRow.Item("Item") = "Years2"
      oRow.Item("Factor") = getSsbFactor(Enums.Ssb.Yes, Enums.Benefit.Years2)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Ssb"
      oRow.Item("Item") = "Years3"
      oRow.Item("Factor") = getSsbFactor(Enums.Ssb.Yes, Enums.Benefit.Years3)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Ssb"
      oRow.Item("Item") = "Years4"
      oRow.Item("Factor") = getSsbFactor(Enums.Ssb.Yes, Enums.Benefit.Years4)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Ssb"
      oRow.Item("Item") = "Years5"
      oRow.Item("Factor") = getSsbFactor(Enums.Ssb.Yes, Enums.Benefit.Years5)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Ssb"
      oRow.Item("Item") = "Years6"
      oRow.Item("Factor") = getSsbFactor(Enums.Ssb.Yes, Enums.Benefit.Years6)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Ssb"
      oRow.Item("Item") = "Years8"
      oRow.Item("Factor") = getSsbFactor(Enums.Ssb.Yes, Enums.Benefit.Years8)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Ssb"
      oRow.Item("Item") = "Unlimited"
      oRow.Item("Factor") = getSsbFactor(Enums.Ssb.Yes, Enums.Benefit.Unlimited)
      DumpCoreRates.Rows.Add(oRow)

      ' The Injury section has two flat rows, None and Yes, from getInjuryFactor.
      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Injury"
      oRow.Item("Item") = "None"
      oRow.Item("Factor") = getInjuryFactor(Enums.Injury.None)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Injury"
      oRow.Item("Item") = "Yes"
      oRow.Item("Factor") = getInjuryFactor(Enums.Injury.Yes)
      DumpCoreRates.Rows.Add(oRow)

      ' The War section has two flat rows, None and Yes, from getWarFactor.
      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "War"
      oRow.Item("Item") = "None"
      oRow.Item("Factor") = getWarFactor(Enums.War.None)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "War"
      oRow.Item("Item") = "Yes"
      oRow.Item("Factor") = getWarFactor(Enums.War.Yes)
      DumpCoreRates.Rows.Add(oRow)

      ' The Rg section has seven rows: None and Years5 through Years10. getRgFactor takes only the
      ' enum value.
      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Rg"
      oRow.Item("Item") = "None"
      oRow.Item("Factor") = getRgFactor(Enums.Rg.None)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Rg"
      oRow.Item("Item") = "Years5"
      oRow.Item("Factor") = getRgFactor(Enums.Rg.Years5)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Rg"
      oRow.Item("Item") = "Years6"
      oRow.Item("Factor") = getRgFactor(Enums.Rg.Years6)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Rg"
      oRow.Item("Item") = "Years7"
      oRow.Item("Factor") = getRgFactor(Enums.Rg.Years7)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Rg"
      oRow.Item("Item") = "Years8"
      oRow.Item("Factor") = getRgFactor(Enums.Rg.Years8)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Rg"
      oRow.Item("Item") = "Years9"
      oRow.Item("Factor") = getRgFactor(Enums.Rg.Years9)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "Rg"
      oRow.Item("Item") = "Years10"
      oRow.Item("Factor") = getRgFactor(Enums.Rg.Years10)
      DumpCoreRates.Rows.Add(oRow)

      ' The National RgBuiltIn section has two rows, None and Years5. The only other RgBuiltIn
      ' value dumped is Years3, which appears later under the Tennessee label.
      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "RgBuiltIn"
      oRow.Item("Item") = "None"
      oRow.Item("Factor") = getRgBuiltInFactor(Enums.RgBuiltIn.None)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "RgBuiltIn"
      oRow.Item("Item") = "Years5"
      oRow.Item("Factor") = getRgBuiltInFactor(Enums.RgBuiltIn.Years5)
      DumpCoreRates.Rows.Add(oRow)

      ' The RgBuiltInAdd section has six rows: None and Years1 through Years5. This ends the
      ' National flat rows; everything from here on carries a state label.
      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "RgBuiltInAdd"
      oRow.Item("Item") = "None"
      oRow.Item("Factor") = getRgBuiltInAddFactor(Enums.RgBuiltInAdd.None)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "RgBuiltInAdd"
      oRow.Item("Item") = "Years1"
      oRow.Item("Factor") = getRgBuiltInAddFactor(Enums.RgBuiltInAdd.Years1)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "RgBuiltInAdd"
      oRow.Item("Item") = "Years2"
      oRow.Item("Factor") = getRgBuiltInAddFactor(Enums.RgBuiltInAdd.Years2)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "RgBuiltInAdd"
      oRow.Item("Item") = "Years3"
      oRow.Item("Factor") = getRgBuiltInAddFactor(Enums.RgBuiltInAdd.Years3)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "RgBuiltInAdd"
      oRow.Item("Item") = "Years4"
      oRow.Item("Factor") = getRgBuiltInAddFactor(Enums.RgBuiltInAdd.Years4)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "National"
      oRow.Item("Name") = "RgBuiltInAdd"
      oRow.Item("Item") = "Years5"
      oRow.Item("Factor") = getRgBuiltInAddFactor(Enums.RgBuiltInAdd.Years5)
      DumpCoreRates.Rows.Add(oRow)
      '
      '
      ' Exception for Louisiana Inflation
      '
      '
      For sAge = 0 To 44
         ' The Louisiana inflation rows cover only the six compound options: 5, 4.5, 4, 3.5, 3 and
         ' 2.5. Each loop passes Enums.State.Louisiana and otherwise matches the National
         ' arguments. None, Gpo, Simple5, the Years variants and StepRate are not repeated for
         ' Louisiana.
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Louisiana"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Compound5"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Louisiana, Enums.Product.Universal, sAge, Enums.Inflation.Compound5)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Louisiana"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Compound45"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Louisiana, Enums.Product.Universal, sAge, Enums.Inflation.Compound45)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Louisiana"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Compound4"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Louisiana, Enums.Product.Universal, sAge, Enums.Inflation.Compound4)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Louisiana"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Compound35"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Louisiana, Enums.Product.Universal, sAge, Enums.Inflation.Compound35)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Louisiana"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Compound3"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Louisiana, Enums.Product.Universal, sAge, Enums.Inflation.Compound3)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Louisiana"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Compound25"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Louisiana, Enums.Product.Universal, sAge, Enums.Inflation.Compound25)
         DumpCoreRates.Rows.Add(oRow)
      Next
      '
      '
      ' Exception for Wisconsin
      '
      '
      For sAge = 0 To 44
         ' The Wisconsin rows use the label "Wisconsin-WISE" rather than the plain state name.
         ' They cover three options: Compound5, Years10Compound5 and Years20Compound5.
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Wisconsin-WISE"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Compound5"
         oRow.Item("Age") = sAge + START_AGE
         ' Three arguments differ from the National inflation calls: Group.Percent5,
         ' State.Wisconsin and Product.WISE. These are the only rows in the method built with a
         ' non-Universal product or a non-None group.
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.Percent5, Enums.State.Wisconsin, Enums.Product.WISE, sAge, Enums.Inflation.Compound5)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Wisconsin-WISE"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Years10Compound5"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.Percent5, Enums.State.Wisconsin, Enums.Product.WISE, sAge, Enums.Inflation.Years10Compound5)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Wisconsin-WISE"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Years20Compound5"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.Percent5, Enums.State.Wisconsin, Enums.Product.WISE, sAge, Enums.Inflation.Years20Compound5)
         DumpCoreRates.Rows.Add(oRow)
      Next
      '
      '
      ' Exception for Texas
      '
      '
      For sAge = 0 To 44
         ' Texas gets a single PayPeriod loop, Pay10, with Enums.State.Texas as the state
         ' argument. That gives 45 rows; the other pay periods are not repeated for Texas.
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Texas"
         oRow.Item("Name") = "PayPeriod"
         oRow.Item("Item") = "Pay10"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getPayPeriodFactor(Enums.State.Texas, sAge, Enums.PayPeriod.Pay10)
         DumpCoreRates.Rows.Add(oRow)
      Next
      '
      '
      ' Exception for Oregon
      '


      oRow = DumpCoreRates.NewRow()
      ' The Oregon Indemnity rows repeat NhfOnly, NhfAlf and NhfAlfHhc with Enums.State.Oregon,
      ' giving three rows. Indemnity None is written only under the National label.
      oRow.Item("State") = "Oregon"
      oRow.Item("Name") = "Indemnity"
      oRow.Item("Item") = "NhfOnly"
      oRow.Item("Factor") = getIndemnityFactor(Enums.State.Oregon, Enums.Indemnity.NhfOnly)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "Oregon"
      oRow.Item("Name") = "Indemnity"
      oRow.Item("Item") = "NhfAlf"
      oRow.Item("Factor") = getIndemnityFactor(Enums.State.Oregon, Enums.Indemnity.NhfAlf)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "Oregon"
      oRow.Item("Name") = "Indemnity"
      oRow.Item("Item") = "NhfAlfHhc"
      oRow.Item("Factor") = getIndemnityFactor(Enums.State.Oregon, Enums.Indemnity.NhfAlfHhc)
      DumpCoreRates.Rows.Add(oRow)
      '
      '
      ' Exception for Tennessee
      '
      '
      oRow = DumpCoreRates.NewRow()
      ' This is the only Tennessee row: RgBuiltIn Years3. getRgBuiltInFactor takes no state, so
      ' the row differs from National only in its label and in using the Years3 value, which the
      ' National section does not dump.
      oRow.Item("State") = "Tennessee"
      oRow.Item("Name") = "RgBuiltIn"
      oRow.Item("Item") = "Years3"
      oRow.Item("Factor") = getRgBuiltInFactor(Enums.RgBuiltIn.Years3)
      DumpCoreRates.Rows.Add(oRow)
      '
      '
      ' Exception for New Jersey
      '
      '
      For sAge = 0 To 44
         ' The New Jersey PayPeriod rows cover Pay10, Pay20 and PayTo65, each for 45 ages, with
         ' Enums.State.New_Jersey as the state argument. Lifetime is not repeated here.
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "New Jersey"
         oRow.Item("Name") = "PayPeriod"
         oRow.Item("Item") = "Pay10"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getPayPeriodFactor(Enums.State.New_Jersey, sAge, Enums.PayPeriod.Pay10)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "New Jersey"
         oRow.Item("Name") = "PayPeriod"
         oRow.Item("Item") = "Pay20"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getPayPeriodFactor(Enums.State.New_Jersey, sAge, Enums.PayPeriod.Pay20)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "New Jersey"
         oRow.Item("Name") = "PayPeriod"
         oRow.Item("Item") = "PayTo65"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getPayPeriodFactor(Enums.State.New_Jersey, sAge, Enums.PayPeriod.PayTo65)
         DumpCoreRates.Rows.Add(oRow)
      Next
      '
      '
      ' Exception for Florida 
      '
      '
      'oInputs Declared above.
      oInputs.State = Enums.State.Florida
      ' The second Calculate run uses Florida, on the same Inputs object, after every
      ' Alabama-based row has been added. All rows from here until the California run are built
      ' after this call. Several of them pass the same arguments as the National rows, so their
      ' only difference is this preceding run.
      Calculate(oInputs)

      ' The Florida Benefit section repeats all seven National benefit loops, 315 rows.
      ' getBenefitFactor takes no state, so these rows are distinguished from the National ones
      ' only by following the Florida Calculate run.
      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Florida"
         oRow.Item("Name") = "Benefit"
         oRow.Item("Item") = "Years2"
         oRow.Item("Age") = sAge + START_AGE
         ' Here the offset variable is sAge, where the National benefit loops use sYears. Both run
         ' 0 to 44, so the getter receives the same offsets in both sections.
         oRow.Item("Factor") = getBenefitFactor(sAge, Enums.Benefit.Years2)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Florida"
         oRow.Item("Name") = "Benefit"
         oRow.Item("Item") = "Years3"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getBenefitFactor(sAge, Enums.Benefit.Years3)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Florida"
         oRow.Item("Name") = "Benefit"
         oRow.Item("Item") = "Years4"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getBenefitFactor(sAge, Enums.Benefit.Years4)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Florida"
         oRow.Item("Name") = "Benefit"
         oRow.Item("Item") = "Years5"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getBenefitFactor(sAge, Enums.Benefit.Years5)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Florida"
         oRow.Item("Name") = "Benefit"
         oRow.Item("Item") = "Years6"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getBenefitFactor(sAge, Enums.Benefit.Years6)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Florida"
         oRow.Item("Name") = "Benefit"
         oRow.Item("Item") = "Years8"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getBenefitFactor(sAge, Enums.Benefit.Years8)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Florida"
         oRow.Item("Name") = "Benefit"
         oRow.Item("Item") = "Unlimited"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getBenefitFactor(sAge, Enums.Benefit.Unlimited)
         DumpCoreRates.Rows.Add(oRow)
      Next

      ' The Florida Inflation section has nine loops: Simple5, the six compound rates,
      ' Years10Compound5 and Years20Compound5. None, Gpo and the StepRate options are not repeated
      ' for Florida.
      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Florida"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Simple5"
         oRow.Item("Age") = sAge + START_AGE
         ' The state argument here is Enums.State.Alabama, not Florida, and every other argument
         ' matches the National Simple5 call. The Florida label is tied only to the preceding
         ' Calculate run.
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Alabama, Enums.Product.Universal, sAge, Enums.Inflation.Simple5)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Florida"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Compound5"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Alabama, Enums.Product.Universal, sAge, Enums.Inflation.Compound5)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Florida"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Compound45"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Alabama, Enums.Product.Universal, sAge, Enums.Inflation.Compound45)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Florida"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Compound4"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Alabama, Enums.Product.Universal, sAge, Enums.Inflation.Compound4)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Florida"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Compound35"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Alabama, Enums.Product.Universal, sAge, Enums.Inflation.Compound35)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Florida"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Compound3"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Alabama, Enums.Product.Universal, sAge, Enums.Inflation.Compound3)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Florida"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Compound25"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Alabama, Enums.Product.Universal, sAge, Enums.Inflation.Compound25)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Florida"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Years10Compound5"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Alabama, Enums.Product.Universal, sAge, Enums.Inflation.Years10Compound5)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Florida"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Years20Compound5"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Alabama, Enums.Product.Universal, sAge, Enums.Inflation.Years20Compound5)
         DumpCoreRates.Rows.Add(oRow)
      Next


      ' Florida repeats only the BeforeAge65 Rop option, 45 rows, with the same arguments as the
      ' National loop. Like the other Florida rows, it follows the Florida Calculate run.
      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Florida"
         oRow.Item("Name") = "Rop"
         oRow.Item("Item") = "BeforeAge65"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getRopFactor(sAge, Enums.Rop.BeforeAge65)
         DumpCoreRates.Rows.Add(oRow)
      Next

      ' The Florida PayPeriod section has four loops: Lifetime, Pay10, Pay20 and PayTo65. They
      ' pass Enums.State.Alabama as the state argument, like the National loops, rather than a
      ' Florida value.
      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Florida"
         oRow.Item("Name") = "PayPeriod"
         oRow.Item("Item") = "Lifetime"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getPayPeriodFactor(Enums.State.Alabama, sAge, Enums.PayPeriod.Lifetime)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Florida"
         oRow.Item("Name") = "PayPeriod"
         oRow.Item("Item") = "Pay10"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getPayPeriodFactor(Enums.State.Alabama, sAge, Enums.PayPeriod.Pay10)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Florida"
         oRow.Item("Name") = "PayPeriod"
         oRow.Item("Item") = "Pay20"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getPayPeriodFactor(Enums.State.Alabama, sAge, Enums.PayPeriod.Pay20)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "Florida"
         oRow.Item("Name") = "PayPeriod"
         oRow.Item("Item") = "PayTo65"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getPayPeriodFactor(Enums.State.Alabama, sAge, Enums.PayPeriod.PayTo65)
         DumpCoreRates.Rows.Add(oRow)
      Next

      ' The third and last Calculate run uses California. Every row after this line follows it,
      ' and the method never switches the Inputs back. Whatever this run leaves on the engine is
      ' therefore what callers find after DumpCoreRates returns.
      oInputs.State = Enums.State.California
      Calculate(oInputs)

      ' The California Inflation section has eight loops: Simple5, the six compound rates and
      ' Years20Compound5. It passes State.Alabama like the Florida block, so the preceding
      ' California run is the only argument-level difference from the National rows.
      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "California"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Simple5"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Alabama, Enums.Product.Universal, sAge, Enums.Inflation.Simple5)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "California"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Compound5"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Alabama, Enums.Product.Universal, sAge, Enums.Inflation.Compound5)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "California"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Compound45"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Alabama, Enums.Product.Universal, sAge, Enums.Inflation.Compound45)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "California"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Compound4"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Alabama, Enums.Product.Universal, sAge, Enums.Inflation.Compound4)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "California"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Compound35"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Alabama, Enums.Product.Universal, sAge, Enums.Inflation.Compound35)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "California"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Compound3"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Alabama, Enums.Product.Universal, sAge, Enums.Inflation.Compound3)
         DumpCoreRates.Rows.Add(oRow)
      Next

      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "California"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Compound25"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Alabama, Enums.Product.Universal, sAge, Enums.Inflation.Compound25)
         DumpCoreRates.Rows.Add(oRow)
      Next

      ' Years20Compound5 is the only Years variant repeated for California. Years10Compound5
      ' appears for National, Wisconsin-WISE and Florida, but not here.
      For sAge = 0 To 44
         oRow = DumpCoreRates.NewRow()
         oRow.Item("State") = "California"
         oRow.Item("Name") = "Inflation"
         oRow.Item("Item") = "Years20Compound5"
         oRow.Item("Age") = sAge + START_AGE
         oRow.Item("Factor") = getInflationFactor(Enums.Ntq.None, Enums.Group.None, Enums.State.Alabama, Enums.Product.Universal, sAge, Enums.Inflation.Years20Compound5)
         DumpCoreRates.Rows.Add(oRow)
      Next
      '
      '
      ' Exception for California
      '
      '
      oRow = DumpCoreRates.NewRow()
      ' The California MonthlyHhc rows are the last two rows, None and Yes. Unlike the California
      ' inflation rows above, they pass Enums.State.California as the state argument, and they
      ' also come after the California Calculate run.
      oRow.Item("State") = "California"
      oRow.Item("Name") = "MonthlyHhc"
      oRow.Item("Item") = "None"
      oRow.Item("Factor") = getMonthlyHhcFactor(Enums.State.California, Enums.MonthlyHhc.None)
      DumpCoreRates.Rows.Add(oRow)

      oRow = DumpCoreRates.NewRow()
      oRow.Item("State") = "California"
      oRow.Item("Name") = "MonthlyHhc"
      oRow.Item("Item") = "Yes"
      ' This Yes row is the final row added. The function then ends, and the value assigned to its
      ' name at the top is returned with all 3,516 rows.
      oRow.Item("Factor") = getMonthlyHhcFactor(Enums.State.California, Enums.MonthlyHhc.Yes)
      DumpCoreRates.Rows.Add(oRow)

   End Function

End Class
