' Builds a side-by-side debug snapshot of two rating runs as a DataTable, with one row per item.
' Each row pairs an input value with the Factor, Modal and Annualized figures held for that item.
' DebugData fills the columns prefixed c from ci and co, and the columns prefixed s from si and
' so. Rows follow a fixed order: two plain inputs, then one row per benefit, a removal row, a
' subtotal, four rate-increase rows and two totals. The method reads only its four arguments and
' touches no class fields, so it reports whatever the Outputs objects hold at the moment of the
' call.
Partial Public Class DrariNoRateEngine

#Region " DebugData "

  ''' <summary>
  ''' Returns 9 columns and 37 rows, indexed 0 to 36. Use row position, not the label, to find a
  ''' row: four rows share the label "Rate Increase". Every block from State to RgBuiltInAdd reads a
  ''' member with the same name from an Inputs and an Outputs argument, so a new row of that kind
  ''' needs the member on both types. All four arguments are dereferenced, so each must be set
  ''' before the call.
  ''' </summary>
  Public Function DebugData(ByVal ci As Inputs, ByVal si As Inputs, ByVal co As Outputs, ByVal so As Outputs) As DataTable
    Dim oRow As DataRow
    ' A new table is built on every call, so the caller owns the result and nothing carries over
    ' between calls.
    Dim oTable As DataTable = New DataTable("DebugData")
    ' The label column and the two Value columns are String. Whatever type an input member has is
    ' stored in its text form when it is assigned to cValue or sValue.
    oTable.Columns.Add("Benefit", GetType(String))
    oTable.Columns.Add("cValue", GetType(String))
    ' The Factor, Modal and Annualized columns are Decimal. An Integer 0 assigned to them is
    ' converted to Decimal. A value that cannot convert raises an exception at the cell assignment
    ' itself, before Rows.Add is reached.
    oTable.Columns.Add("cFactor", GetType(Decimal))
    oTable.Columns.Add("cModal", GetType(Decimal))
    oTable.Columns.Add("cAnnualized", GetType(Decimal))
    oTable.Columns.Add("sValue", GetType(String))
    oTable.Columns.Add("sFactor", GetType(Decimal))
    oTable.Columns.Add("sModal", GetType(Decimal))
    oTable.Columns.Add("sAnnualized", GetType(Decimal))

    ' NewRow returns a detached row that already has the nine columns. The row joins the table
    ' only at Rows.Add, and the order of the Add calls sets the order of the rows. Reusing oRow is
    ' harmless because each NewRow call returns a fresh row object.
    oRow = oTable.NewRow()
    oRow("Benefit") = "Age"
    oRow("cValue") = ci.Age
    ' This row reads nothing from co or so. Its six numeric cells are set to 0, so they hold a
    ' number instead of the DBNull a new row starts with.
    oRow("cFactor") = 0
    oRow("cModal") = 0
    oRow("cAnnualized") = 0
    oRow("sValue") = si.Age
    oRow("sFactor") = 0
    oRow("sModal") = 0
    oRow("sAnnualized") = 0
    oTable.Rows.Add(oRow)

    ' Units follows the same shape as Age: the two input values, and zeros in every numeric cell.
    oRow = oTable.NewRow()
    oRow("Benefit") = "Units"
    oRow("cValue") = ci.Units
    oRow("cFactor") = 0
    oRow("cModal") = 0
    oRow("cAnnualized") = 0
    oRow("sValue") = si.Units
    oRow("sFactor") = 0
    oRow("sModal") = 0
    oRow("sAnnualized") = 0
    oTable.Rows.Add(oRow)

    ' From this row through RgBuiltInAdd, each block copies one input member from ci and si. It
    ' also copies the Factor, Modal and Annualized of the same-named member of co and so. For
    ' example, the State row, at index 2, shows ci.State beside co.State.Factor, co.State.Modal
    ' and co.State.Annualized, and the same four items from si and so.
    oRow = oTable.NewRow()
    oRow("Benefit") = "State"
    oRow("cValue") = ci.State
    oRow("cFactor") = co.State.Factor
    oRow("cModal") = co.State.Modal
    oRow("cAnnualized") = co.State.Annualized
    oRow("sValue") = si.State
    oRow("sFactor") = so.State.Factor
    oRow("sModal") = so.State.Modal
    oRow("sAnnualized") = so.State.Annualized
    oTable.Rows.Add(oRow)

    oRow = oTable.NewRow()
    oRow("Benefit") = "Married"
    oRow("cValue") = ci.Married
    oRow("cFactor") = co.Married.Factor
    oRow("cModal") = co.Married.Modal
    oRow("cAnnualized") = co.Married.Annualized
    oRow("sValue") = si.Married
    oRow("sFactor") = so.Married.Factor
    oRow("sModal") = so.Married.Modal
    oRow("sAnnualized") = so.Married.Annualized
    oTable.Rows.Add(oRow)

    oRow = oTable.NewRow()
    oRow("Benefit") = "Group"
    oRow("cValue") = ci.Group
    oRow("cFactor") = co.Group.Factor
    oRow("cModal") = co.Group.Modal
    oRow("cAnnualized") = co.Group.Annualized
    oRow("sValue") = si.Group
    oRow("sFactor") = so.Group.Factor
    oRow("sModal") = so.Group.Modal
    oRow("sAnnualized") = so.Group.Annualized
    oTable.Rows.Add(oRow)

    oRow = oTable.NewRow()
    oRow("Benefit") = "Rateclass"
    oRow("cValue") = ci.Rateclass
    oRow("cFactor") = co.Rateclass.Factor
    oRow("cModal") = co.Rateclass.Modal
    oRow("cAnnualized") = co.Rateclass.Annualized
    oRow("sValue") = si.Rateclass
    oRow("sFactor") = so.Rateclass.Factor
    oRow("sModal") = so.Rateclass.Modal
    oRow("sAnnualized") = so.Rateclass.Annualized
    oTable.Rows.Add(oRow)

    oRow = oTable.NewRow()
    oRow("Benefit") = "Mode"
    oRow("cValue") = ci.Mode
    oRow("cFactor") = co.Mode.Factor
    oRow("cModal") = co.Mode.Modal
    oRow("cAnnualized") = co.Mode.Annualized
    oRow("sValue") = si.Mode
    oRow("sFactor") = so.Mode.Factor
    oRow("sModal") = so.Mode.Modal
    oRow("sAnnualized") = so.Mode.Annualized
    oTable.Rows.Add(oRow)

    oRow = oTable.NewRow()
    ' The label "Benefit" matches the name of the first column. A search of that column for the
    ' text "Benefit" finds this row, at index 7.
    oRow("Benefit") = "Benefit"
    oRow("cValue") = ci.Benefit
    oRow("cFactor") = co.Benefit.Factor
    oRow("cModal") = co.Benefit.Modal
    oRow("cAnnualized") = co.Benefit.Annualized
    oRow("sValue") = si.Benefit
    oRow("sFactor") = so.Benefit.Factor
    oRow("sModal") = so.Benefit.Modal
    oRow("sAnnualized") = so.Benefit.Annualized
    oTable.Rows.Add(oRow)

    oRow = oTable.NewRow()
    oRow("Benefit") = "Elim"
    oRow("cValue") = ci.Elim
    oRow("cFactor") = co.Elim.Factor
    oRow("cModal") = co.Elim.Modal
    oRow("cAnnualized") = co.Elim.Annualized
    oRow("sValue") = si.Elim
    oRow("sFactor") = so.Elim.Factor
    oRow("sModal") = so.Elim.Modal
    oRow("sAnnualized") = so.Elim.Annualized
    oTable.Rows.Add(oRow)

    oRow = oTable.NewRow()
    oRow("Benefit") = "Restore"
    oRow("cValue") = ci.Restore
    oRow("cFactor") = co.Restore.Factor
    oRow("cModal") = co.Restore.Modal
    oRow("cAnnualized") = co.Restore.Annualized
    oRow("sValue") = si.Restore
    oRow("sFactor") = so.Restore.Factor
    oRow("sModal") = so.Restore.Modal
    oRow("sAnnualized") = so.Restore.Annualized
    oTable.Rows.Add(oRow)

    oRow = oTable.NewRow()
    oRow("Benefit") = "Ntq"
    oRow("cValue") = ci.Ntq
    oRow("cFactor") = co.Ntq.Factor
    oRow("cModal") = co.Ntq.Modal
    oRow("cAnnualized") = co.Ntq.Annualized
    oRow("sValue") = si.Ntq
    oRow("sFactor") = so.Ntq.Factor
    oRow("sModal") = so.Ntq.Modal
    oRow("sAnnualized") = so.Ntq.Annualized
    oTable.Rows.Add(oRow)

    oRow = oTable.NewRow()
    oRow("Benefit") = "Inflation"
    oRow("cValue") = ci.Inflation
    oRow("cFactor") = co.Inflation.Factor
    oRow("cModal") = co.Inflation.Modal
    oRow("cAnnualized") = co.Inflation.Annualized
    oRow("sValue") = si.Inflation
    oRow("sFactor") = so.Inflation.Factor
    oRow("sModal") = so.Inflation.Modal
    oRow("sAnnualized") = so.Inflation.Annualized
    oTable.Rows.Add(oRow)

    ' ZeroDay is index 12. Blocks from here to RgBuiltInAdd differ only in the member they read,
    ' so a block pasted without renaming every member silently shows the wrong item.
    oRow = oTable.NewRow()
    oRow("Benefit") = "ZeroDay"
    oRow("cValue") = ci.ZeroDay
    oRow("cFactor") = co.ZeroDay.Factor
    oRow("cModal") = co.ZeroDay.Modal
    oRow("cAnnualized") = co.ZeroDay.Annualized
    oRow("sValue") = si.ZeroDay
    oRow("sFactor") = so.ZeroDay.Factor
    oRow("sModal") = so.ZeroDay.Modal
    oRow("sAnnualized") = so.ZeroDay.Annualized
    oTable.Rows.Add(oRow)

    oRow = oTable.NewRow()
    oRow("Benefit") = "Sbpn"
    oRow("cValue") = ci.Sbpn
    oRow("cFactor") = co.Sbpn.Factor
    oRow("cModal") = co.Sbpn.Modal
    oRow("cAnnualized") = co.Sbpn.Annualized
    oRow("sValue") = si.Sbpn
    oRow("sFactor") = so.Sbpn.Factor
    oRow("sModal") = so.Sbpn.Modal
    oRow("sAnnualized") = so.Sbpn.Annualized
    oTable.Rows.Add(oRow)

    oRow = oTable.NewRow()
    oRow("Benefit") = "Survive"
    oRow("cValue") = ci.Survive
    oRow("cFactor") = co.Survive.Factor
    oRow("cModal") = co.Survive.Modal
    oRow("cAnnualized") = co.Survive.Annualized
    oRow("sValue") = si.Survive
    oRow("sFactor") = so.Survive.Factor
    oRow("sModal") = so.Survive.Modal
    oRow("sAnnualized") = so.Survive.Annualized
    oTable.Rows.Add(oRow)

    oRow = oTable.NewRow()
    oRow("Benefit") = "Rop"
    oRow("cValue") = ci.Rop
    oRow("cFactor") = co.Rop.Factor
    oRow("cModal") = co.Rop.Modal
    oRow("cAnnualized") = co.Rop.Annualized
    oRow("sValue") = si.Rop
    oRow("sFactor") = so.Rop.Factor
    oRow("sModal") = so.Rop.Modal
    oRow("sAnnualized") = so.Rop.Annualized
    oTable.Rows.Add(oRow)

    ' PayPeriod, at index 16, keeps the standard shape: input text plus all three figures for both
    ' sides.
    oRow = oTable.NewRow()
    oRow("Benefit") = "PayPeriod"
    oRow("cValue") = ci.PayPeriod
    oRow("cFactor") = co.PayPeriod.Factor
    oRow("cModal") = co.PayPeriod.Modal
    oRow("cAnnualized") = co.PayPeriod.Annualized
    oRow("sValue") = si.PayPeriod
    oRow("sFactor") = so.PayPeriod.Factor
    oRow("sModal") = so.PayPeriod.Modal
    oRow("sAnnualized") = so.PayPeriod.Annualized
    oTable.Rows.Add(oRow)

    oRow = oTable.NewRow()
    oRow("Benefit") = "MonthlyHhc"
    oRow("cValue") = ci.MonthlyHhc
    oRow("cFactor") = co.MonthlyHhc.Factor
    oRow("cModal") = co.MonthlyHhc.Modal
    oRow("cAnnualized") = co.MonthlyHhc.Annualized
    oRow("sValue") = si.MonthlyHhc
    oRow("sFactor") = so.MonthlyHhc.Factor
    oRow("sModal") = so.MonthlyHhc.Modal
    oRow("sAnnualized") = so.MonthlyHhc.Annualized
    oTable.Rows.Add(oRow)

    oRow = oTable.NewRow()
    oRow("Benefit") = "Indemnity"
    oRow("cValue") = ci.Indemnity
    oRow("cFactor") = co.Indemnity.Factor
    oRow("cModal") = co.Indemnity.Modal
    oRow("cAnnualized") = co.Indemnity.Annualized
    oRow("sValue") = si.Indemnity
    oRow("sFactor") = so.Indemnity.Factor
    oRow("sModal") = so.Indemnity.Modal
    oRow("sAnnualized") = so.Indemnity.Annualized
    oTable.Rows.Add(oRow)

    oRow = oTable.NewRow()
    oRow("Benefit") = "Security"
    oRow("cValue") = ci.Security
    oRow("cFactor") = co.Security.Factor
    oRow("cModal") = co.Security.Modal
    oRow("cAnnualized") = co.Security.Annualized
    oRow("sValue") = si.Security
    oRow("sFactor") = so.Security.Factor
    oRow("sModal") = so.Security.Modal
    oRow("sAnnualized") = so.Security.Annualized
    oTable.Rows.Add(oRow)

    ' Hhc, at index 20, is a separate row from MonthlyHhc, at index 17. Each reads its own members
    ' from the inputs and the outputs.
    oRow = oTable.NewRow()
    oRow("Benefit") = "Hhc"
    oRow("cValue") = ci.Hhc
    oRow("cFactor") = co.Hhc.Factor
    oRow("cModal") = co.Hhc.Modal
    oRow("cAnnualized") = co.Hhc.Annualized
    oRow("sValue") = si.Hhc
    oRow("sFactor") = so.Hhc.Factor
    oRow("sModal") = so.Hhc.Modal
    oRow("sAnnualized") = so.Hhc.Annualized
    oTable.Rows.Add(oRow)

    oRow = oTable.NewRow()
    oRow("Benefit") = "Alf"
    oRow("cValue") = ci.Alf
    oRow("cFactor") = co.Alf.Factor
    oRow("cModal") = co.Alf.Modal
    oRow("cAnnualized") = co.Alf.Annualized
    oRow("sValue") = si.Alf
    oRow("sFactor") = so.Alf.Factor
    oRow("sModal") = so.Alf.Modal
    oRow("sAnnualized") = so.Alf.Annualized
    oTable.Rows.Add(oRow)

    oRow = oTable.NewRow()
    oRow("Benefit") = "Cash"
    oRow("cValue") = ci.Cash
    oRow("cFactor") = co.Cash.Factor
    oRow("cModal") = co.Cash.Modal
    oRow("cAnnualized") = co.Cash.Annualized
    oRow("sValue") = si.Cash
    oRow("sFactor") = so.Cash.Factor
    oRow("sModal") = so.Cash.Modal
    oRow("sAnnualized") = so.Cash.Annualized
    oTable.Rows.Add(oRow)

    oRow = oTable.NewRow()
    oRow("Benefit") = "Ssb"
    oRow("cValue") = ci.Ssb
    oRow("cFactor") = co.Ssb.Factor
    oRow("cModal") = co.Ssb.Modal
    oRow("cAnnualized") = co.Ssb.Annualized
    oRow("sValue") = si.Ssb
    oRow("sFactor") = so.Ssb.Factor
    oRow("sModal") = so.Ssb.Modal
    oRow("sAnnualized") = so.Ssb.Annualized
    oTable.Rows.Add(oRow)

    oRow = oTable.NewRow()
    oRow("Benefit") = "Injury"
    oRow("cValue") = ci.Injury
    oRow("cFactor") = co.Injury.Factor
    oRow("cModal") = co.Injury.Modal
    oRow("cAnnualized") = co.Injury.Annualized
    oRow("sValue") = si.Injury
    oRow("sFactor") = so.Injury.Factor
    oRow("sModal") = so.Injury.Modal
    oRow("sAnnualized") = so.Injury.Annualized
    oTable.Rows.Add(oRow)

    oRow = oTable.NewRow()
    oRow("Benefit") = "War"
    oRow("cValue") = ci.War
    oRow("cFactor") = co.War.Factor
    oRow("cModal") = co.War.Modal
    oRow("cAnnualized") = co.War.Annualized
    oRow("sValue") = si.War
    oRow("sFactor") = so.War.Factor
    oRow("sModal") = so.War.Modal
    oRow("sAnnualized") = so.War.Annualized
    oTable.Rows.Add(oRow)

    ' Rg, RgBuiltIn and RgBuiltInAdd, at indexes 26 to 28, are the last rows that show an input
    ' value.
    oRow = oTable.NewRow()
    oRow("Benefit") = "Rg"
    oRow("cValue") = ci.Rg
    oRow("cFactor") = co.Rg.Factor
    oRow("cModal") = co.Rg.Modal
    oRow("cAnnualized") = co.Rg.Annualized
    oRow("sValue") = si.Rg
    oRow("sFactor") = so.Rg.Factor
    oRow("sModal") = so.Rg.Modal
    oRow("sAnnualized") = so.Rg.Annualized
    oTable.Rows.Add(oRow)

    oRow = oTable.NewRow()
    oRow("Benefit") = "RgBuiltIn"
    oRow("cValue") = ci.RgBuiltIn
    oRow("cFactor") = co.RgBuiltIn.Factor
    oRow("cModal") = co.RgBuiltIn.Modal
    oRow("cAnnualized") = co.RgBuiltIn.Annualized
    oRow("sValue") = si.RgBuiltIn
    oRow("sFactor") = so.RgBuiltIn.Factor
    oRow("sModal") = so.RgBuiltIn.Modal
    oRow("sAnnualized") = so.RgBuiltIn.Annualized
    oTable.Rows.Add(oRow)

    oRow = oTable.NewRow()
    oRow("Benefit") = "RgBuiltInAdd"
    oRow("cValue") = ci.RgBuiltInAdd
    oRow("cFactor") = co.RgBuiltInAdd.Factor
    oRow("cModal") = co.RgBuiltInAdd.Modal
    oRow("cAnnualized") = co.RgBuiltInAdd.Annualized
    oRow("sValue") = si.RgBuiltInAdd
    oRow("sFactor") = so.RgBuiltInAdd.Factor
    oRow("sModal") = so.RgBuiltInAdd.Modal
    oRow("sAnnualized") = so.RgBuiltInAdd.Annualized
    oTable.Rows.Add(oRow)

    ' RgRemove reads no input member. Both Value cells are empty strings, both Factor cells are 0,
    ' and only Modal and Annualized come from co and so.
    oRow = oTable.NewRow()
    oRow("Benefit") = "RgRemove"
    oRow("cValue") = ""
    oRow("cFactor") = 0
    oRow("cModal") = co.RgRemove.Modal
    oRow("cAnnualized") = co.RgRemove.Annualized
    oRow("sValue") = ""
    oRow("sFactor") = 0
    oRow("sModal") = so.RgRemove.Modal
    oRow("sAnnualized") = so.RgRemove.Annualized
    oTable.Rows.Add(oRow)

    ' TotalWithoutRg, at index 30, has the same shape as RgRemove: no input text, Factor fixed at
    ' 0, and only Modal and Annualized filled. It sits after RgRemove and before the rate-increase
    ' rows.
    oRow = oTable.NewRow()
    oRow("Benefit") = "TotalWithoutRg"
    oRow("cValue") = ""
    oRow("cFactor") = 0
    oRow("cModal") = co.TotalWithoutRg.Modal
    oRow("cAnnualized") = co.TotalWithoutRg.Annualized
    oRow("sValue") = ""
    oRow("sFactor") = 0
    oRow("sModal") = so.TotalWithoutRg.Modal
    oRow("sAnnualized") = so.TotalWithoutRg.Annualized
    oTable.Rows.Add(oRow)

    ' The four rate-increase rows read InflationAdjustment1 to InflationAdjustment4 in that order,
    ' at indexes 31 to 34. Unlike RgRemove and the subtotal, they keep a Factor from each side.
    ' Their input text is empty because no input member is read for them.
    oRow = oTable.NewRow()
    oRow("Benefit") = "Rate Increase"
    oRow("cValue") = ""
    oRow("cFactor") = co.InflationAdjustment1.Factor
    oRow("cModal") = co.InflationAdjustment1.Modal
    oRow("cAnnualized") = co.InflationAdjustment1.Annualized
    oRow("sValue") = ""
    oRow("sFactor") = so.InflationAdjustment1.Factor
    oRow("sModal") = so.InflationAdjustment1.Modal
    oRow("sAnnualized") = so.InflationAdjustment1.Annualized
    oTable.Rows.Add(oRow)

    ' This row reads InflationAdjustment2, at index 32. It carries the same label as its
    ' neighbours, so only its position tells it apart.
    oRow = oTable.NewRow()
    oRow("Benefit") = "Rate Increase"
    oRow("cValue") = ""
    oRow("cFactor") = co.InflationAdjustment2.Factor
    oRow("cModal") = co.InflationAdjustment2.Modal
    oRow("cAnnualized") = co.InflationAdjustment2.Annualized
    oRow("sValue") = ""
    oRow("sFactor") = so.InflationAdjustment2.Factor
    oRow("sModal") = so.InflationAdjustment2.Modal
    oRow("sAnnualized") = so.InflationAdjustment2.Annualized
    oTable.Rows.Add(oRow)

    ' This row reads InflationAdjustment3, at index 33.
    oRow = oTable.NewRow()
    oRow("Benefit") = "Rate Increase"
    oRow("cValue") = ""
    oRow("cFactor") = co.InflationAdjustment3.Factor
    oRow("cModal") = co.InflationAdjustment3.Modal
    oRow("cAnnualized") = co.InflationAdjustment3.Annualized
    oRow("sValue") = ""
    oRow("sFactor") = so.InflationAdjustment3.Factor
    oRow("sModal") = so.InflationAdjustment3.Modal
    oRow("sAnnualized") = so.InflationAdjustment3.Annualized
    oTable.Rows.Add(oRow)

    ' This row reads InflationAdjustment4, at index 34, the last of the four rate-increase rows.
    oRow = oTable.NewRow()
    oRow("Benefit") = "Rate Increase"
    oRow("cValue") = ""
    oRow("cFactor") = co.InflationAdjustment4.Factor
    oRow("cModal") = co.InflationAdjustment4.Modal
    oRow("cAnnualized") = co.InflationAdjustment4.Annualized
    oRow("sValue") = ""
    oRow("sFactor") = so.InflationAdjustment4.Factor
    oRow("sModal") = so.InflationAdjustment4.Modal
    oRow("sAnnualized") = so.InflationAdjustment4.Annualized
    oTable.Rows.Add(oRow)

    ' Total, at index 35, carries Modal and Annualized only. Its Factor cells are fixed at 0, as
    ' on the other total-style rows.
    oRow = oTable.NewRow()
    oRow("Benefit") = "Total"
    oRow("cValue") = ""
    oRow("cFactor") = 0
    oRow("cModal") = co.Total.Modal
    oRow("cAnnualized") = co.Total.Annualized
    oRow("sValue") = ""
    oRow("sFactor") = 0
    oRow("sModal") = so.Total.Modal
    oRow("sAnnualized") = so.Total.Annualized
    oTable.Rows.Add(oRow)

    ' The last row, at index 36, reads TotalWithInflationAdjustment. It copies that member's
    ' Factor as well as its Modal and Annualized, for both sides.
    oRow = oTable.NewRow()
    oRow("Benefit") = "Total with Rate Increase"
    oRow("cValue") = ""
    oRow("cFactor") = co.TotalWithInflationAdjustment.Factor
    oRow("cModal") = co.TotalWithInflationAdjustment.Modal
    oRow("cAnnualized") = co.TotalWithInflationAdjustment.Annualized
    oRow("sValue") = ""
    oRow("sFactor") = so.TotalWithInflationAdjustment.Factor
    oRow("sModal") = so.TotalWithInflationAdjustment.Modal
    oRow("sAnnualized") = so.TotalWithInflationAdjustment.Annualized
    oTable.Rows.Add(oRow)

    ' The table is returned without AcceptChanges, so every row still has RowState Added when the
    ' caller receives it.
    Return oTable
  End Function

#End Region

End Class
