/*
 * Computes one paycheck's withholding from rate tables held in a DataSet. CalculateTempCheck fills
 * the federal, advance EIC, Social Security and Medicare fields of the Employee given to the
 * constructor, and CalcStateTax returns a state amount for that employee's TaxState. Both work on
 * the same Employee object and write results into it. The MN, KY, RI, OH, OK and MI paths read
 * Emp.StateTaxable, which only CalculateTempCheck sets, so it has to run first for them; VA, NC
 * and CA read grossamt. Bracket lookups go through getRow, and each method catches its own
 * failures, writes the exception text into Emp.Msg and returns zero or the partly filled Employee.
 */
using System;
using System.Data;

namespace LocalCalculator
{
    public class Calc
    {
        /// <summary>
        /// Tables are looked up by name in every method (Allowance, Fed, AEIC, AEICperc and
        /// per-state tables such as VAStateTax or OHWeekly); a name with no table gives null from
        /// Tables[...], and the exception that follows lands in the method's catch.
        /// </summary>
        protected DataSet ds;
        /// <summary>
        /// Every calculation reads its inputs from this instance and writes its results back into
        /// it.
        /// </summary>
        protected Employee Emp;
        /// <summary>
        /// Subtracted only from the federal taxable base; the state base and the Social
        /// Security/Medicare base ignore it.
        /// </summary>
        protected double FedPretaxAmt;
        /// <summary>
        /// Subtracted only from the Social Security and Medicare base, after tips are added to it.
        /// </summary>
        protected double SSMedPretaxAmt;

        /// <summary>
        /// Pay periods per year, used to annualize a per-check amount and to divide a yearly tax
        /// back down. BiWeekly and SemiMonthly differ in case from the PayPeriod strings "Biweekly"
        /// and "Semimonthly", so the switches map the strings by hand and CalcNCTax parses with
        /// ignoreCase.
        /// </summary>
        protected enum Factor { Daily= 260,Weekly=52,BiWeekly=26,SemiMonthly=24,Monthly=12 };

        /// <summary>
        /// Keeps references to the table set and the Employee; nothing is computed until
        /// CalculateTempCheck or CalcStateTax runs.
        /// </summary>
        public Calc(DataSet dsReverse, Employee emp, double FedpretaxAmt, double SSMedpretAmt)
        {
            this.ds = dsReverse;
            this.Emp = emp;
            this.FedPretaxAmt = FedpretaxAmt;
            this.SSMedPretaxAmt = SSMedpretAmt;
        }

        /// <summary>
        /// Computes federal withholding, advance EIC, Social Security and Medicare for one check
        /// and returns the same Employee it was given. On any exception it returns that Employee
        /// with Msg replaced by the error text, keeping whatever fields were assigned before the
        /// failure.
        /// </summary>
        public Employee CalculateTempCheck()
        {
            DataTable dt;
            DataView dv;
            double TotalAllowances;
            double excessOverCap;
            double excessOverSSCap;
            double GrossTaxable;
            double aeicWageCap;

            try
            {
                dt = this.ds.Tables["Allowance"];
                // The Allowance table's first row has one column per pay period name, so PayPeriod
                // picks the per-allowance amount; a weekly value of 80 with Allowance = 2 gives
                // 160. A PayPeriod with no such column throws into the catch.
                TotalAllowances = System.Convert.ToDouble(dt.Rows[0][this.Emp.PayPeriod]) * this.Emp.Allowance;
                this.Emp.FedTaxable = this.Emp.grossamt;
                // StateTaxable and SSMedTaxable are copied before FedTaxable is adjusted, so the
                // state base stays plain gross without tips, allowances or pretax amounts.
                this.Emp.StateTaxable = this.Emp.FedTaxable;
                this.Emp.SSMedTaxable = this.Emp.FedTaxable;
                // Example: gross 1000 + tips 50 − allowances 160 − federal pretax 40 gives a
                // federal base of 850.
                this.Emp.FedTaxable = this.Emp.FedTaxable + Emp.TipsEarned - TotalAllowances -
                    this.FedPretaxAmt;
                // calcualte Federal Tax always
                if (this.Emp.FedTaxable > 0)
                {
                    dt = this.ds.Tables["Fed"];
                    dv = dt.DefaultView;
                    // The filter keeps the bracket whose Minimum and Maximum include the taxable
                    // amount; if no row matches, dv[0] throws and the catch records it.
                    dv.RowFilter = "Minimum<=" + this.Emp.FedTaxable + " And Maximum>=" + this.Emp.FedTaxable;
                    // MinDue plus the amount over Minimum times Percentage, which this table
                    // stores as a whole percent: Minimum 700, MinDue 30, Percentage 12 and a base
                    // of 850 give 30 + 150 × 12 / 100 = 48.
                    this.Emp.FedTax = System.Convert.ToDouble(dv[0]["MinDue"]) + (this.Emp.FedTaxable
                           - System.Convert.ToDouble(dv[0]["Minimum"])) * System.Convert.ToDouble(dv[0]["Percentage"]) / 100;
                }
                else this.Emp.FedTax = 0;

                // calcute AEIC always
                if (this.Emp.AEIC == true)
                {
                    aeicWageCap = 0;
                    // Only the exact string "Married Filing Jointly" selects MarriedCap; every
                    // other status uses SingleCap.
                    if (this.Emp.FilingStatus == "Married Filing Jointly")
                        aeicWageCap = System.Convert.ToDouble(this.ds.Tables["AEICperc"].Rows[0]["MarriedCap"]);
                    else
                        aeicWageCap = System.Convert.ToDouble(this.ds.Tables["AEICperc"].Rows[0]["SingleCap"]);

                    // Once year-to-date gross is past the cap, no advance EIC is paid on this
                    // check.
                    if (aeicWageCap < Emp.YTDGross)
                        this.Emp.AEICAmt = 0;
                    else
                    {
                        excessOverCap = 0;
                        GrossTaxable = 0;
                        // When this check crosses the cap, only the part below it counts: cap
                        // 20000, YTDGross 19500 and gross plus tips 800 give excess 300 and
                        // GrossTaxable 500.
                        if (aeicWageCap < this.Emp.YTDGross + this.Emp.grossamt + Emp.TipsEarned)
                        {
                            excessOverCap = this.Emp.grossamt + Emp.TipsEarned + Emp.YTDGross - aeicWageCap;
                            GrossTaxable = this.Emp.grossamt + Emp.TipsEarned - excessOverCap;
                        }
                        else GrossTaxable = this.Emp.grossamt + Emp.TipsEarned;
                        // Three bands on GrossTaxable: above Amount2 the PaymentAmt is reduced by
                        // Perc2 percent of the amount over Amount2; above Amount1 up to Amount2 it
                        // is the flat PaymentAmt; at or below Amount1 it is Perc1 percent of
                        // GrossTaxable.
                        if (GrossTaxable > System.Convert.ToDouble(this.ds.Tables["AEIC"].Rows[0]["Amount2"]))
                        {
                            this.Emp.AEICAmt = System.Convert.ToDouble(this.ds.Tables["AEIC"].Rows[0]["PaymentAmt"]) -
                                    System.Convert.ToDouble(ds.Tables["AEICperc"].Rows[0]["Perc2"]) / 100 * (GrossTaxable -
                                    System.Convert.ToDouble(this.ds.Tables["AEIC"].Rows[0]["Amount2"]));
                        }
                        else
                        {
                            if (GrossTaxable > System.Convert.ToDouble(this.ds.Tables["AEIC"].Rows[0]["Amount1"]))
                                this.Emp.AEICAmt = System.Convert.ToDouble(this.ds.Tables["AEIC"].Rows[0]["PaymentAmt"]);
                            else
                                this.Emp.AEICAmt = System.Convert.ToDouble(ds.Tables["AEICperc"].Rows[0]["Perc1"]) * GrossTaxable / 100;
                            if (this.Emp.AEICAmt < 0)
                                this.Emp.AEICAmt = 0;
                        }
                    }
                    // The reduction in the top band can go below zero, so the result is floored
                    // here for every branch.
                    if (this.Emp.AEICAmt < 0)
                        this.Emp.AEICAmt = 0;
                }
                else this.Emp.AEICAmt = 0;
                // end of aeic calculation

                // Calculate Social Security always
                this.Emp.SSMedTaxable = this.Emp.SSMedTaxable + Emp.TipsEarned - this.SSMedPretaxAmt;
                // SSMedTaxable now holds gross plus tips less SSMedPretaxAmt, and it is the base
                // for both Social Security and Medicare; Medicare below applies no cap. SSCap
                // comes from the Allowance table's first row, and once YTDGross exceeds it, no
                // Social Security is withheld.
                if (System.Convert.ToDouble(this.ds.Tables["Allowance"].Rows[0]["SSCap"]) < this.Emp.YTDGross)
                    this.Emp.SSTax = 0;
                else
                    if (System.Convert.ToDouble(this.ds.Tables["Allowance"].Rows[0]["SSCap"]) < this.Emp.YTDGross + this.Emp.grossamt + Emp.TipsEarned)
                    {
                        excessOverSSCap = 0;
                        // Example: SSCap 100000, YTDGross 99500 and gross 1000 with no tips or
                        // pretax give excess 500, so 500 is taxed at EmployeeSS percent.
                        excessOverSSCap = this.Emp.grossamt + Emp.TipsEarned + Emp.YTDGross -
                            System.Convert.ToDouble(this.ds.Tables["Allowance"].Rows[0]["SSCap"]);
                        // SSMedTaxable already includes the tips from the line above.
                        this.Emp.SSTax = (this.Emp.SSMedTaxable - excessOverSSCap) *
                            System.Convert.ToDouble(this.ds.Tables["Allowance"].Rows[0]["EmployeeSS"]) / 100;
                    }
                    else
                        this.Emp.SSTax = System.Convert.ToDouble(this.ds.Tables["Allowance"].Rows[0]["EmployeeSS"]) / 100 *
                        this.Emp.SSMedTaxable;

                // calculate medicare always
                this.Emp.MedicareTax = System.Convert.ToDouble(this.ds.Tables["Allowance"].Rows[0]["Medicare"]) / 100 *
                    this.Emp.SSMedTaxable;

                // TaxableAmt reports the federal base, not the state or Social Security base.
                this.Emp.TaxableAmt = this.Emp.FedTaxable;
                return this.Emp;
            }
            catch (Exception er)
            {
                this.Emp.Msg = er.Message;
                return this.Emp;
            }
        }

        /// <summary>
        /// Dispatches on the two-letter TaxState code; any other code, null included, returns 0
        /// without touching Msg. The result is returned only and is not stored in Emp.StateTax.
        /// </summary>
        public double CalcStateTax()
        {
            switch (this.Emp.TaxState)
            {
                case "CA":
                    return CalcCATax();
                case "MI":
                    return CalcMITax();
                case "MN":
                    return CalcMNTax();
                case "OH":
                    return CalcOHTax();
                case "OK":
                    return CalcOKTax();
                case "VA":
                    return CalcVATax();
                case "KY":
                    return CalcKYTax();
                case "NC":
                    return CalcNCTax();
                case "RI":
                    return CalcRITax();
                default:
                    return 0;
            }
        }

        /// <summary>
        /// Sets the filter on the table's DefaultView and returns the first matching row, or null
        /// when none match. The view belongs to the table, so the filter stays in place until the
        /// next call on that table replaces it. An empty filter matches all rows, which is how
        /// single-row tables such as OHExemptions are read.
        /// </summary>
        private System.Data.DataRowView getRow(DataTable dt, string aFilter)
        {
            DataView dv = dt.DefaultView;
            dv.RowFilter = aFilter;
            if (dv.Count > 0)
                return dv[0];
            else
                return null;
        }


        /// <summary>
        /// Virginia: annualizes gross, subtracts a fixed 3000, 930 per state exemption and 800 per
        /// additional allowance, applies the yearly bracket, then spreads the rounded yearly tax
        /// over the pay periods.
        /// </summary>
        private double CalcVATax()
        {
            int period = 0;
            double yrretgross;
            double grossamt;
            int ippaydiv;
            int stateexemptions;
            int additionalAllowances;
            double yrtaxable;
            DataRowView drv;
            double tax;

            try
            {
                // A PayPeriod that matches no case leaves period at 0.
                period = 0;
                switch (this.Emp.PayPeriod)
                {
                    case "Daily":
                        period = System.Convert.ToInt32(Factor.Daily);
                        break;
                    case "Weekly":
                        period = System.Convert.ToInt32(Factor.Weekly);
                        break;
                    case "Biweekly":
                        period = System.Convert.ToInt32(Factor.BiWeekly);
                        break;
                    case "Semimonthly":
                        period = System.Convert.ToInt32(Factor.SemiMonthly);
                        break;
                    case "Monthly":
                        period = System.Convert.ToInt32(Factor.Monthly);
                        break;
                }
                grossamt = this.Emp.grossamt;
                // A negative gross is treated as zero before annualizing.
                if (grossamt < 0) grossamt = 0;
                yrretgross = grossamt;
                ippaydiv = period;
                stateexemptions = this.Emp.StateExemptions;
                additionalAllowances = this.Emp.AdditionalAllowances;
                // Example: weekly gross 1000 with 2 exemptions and no additional allowances gives
                // 52000 − (3000 + 1860) = 47140.
                yrtaxable = yrretgross * ippaydiv - (3000 + stateexemptions * 930 + additionalAllowances * 800);
                if (yrtaxable < 0) yrtaxable = 0;
                // drv is not checked for null here; when no bracket matches, the indexer below
                // throws and the catch returns 0.
                drv = this.getRow(this.ds.Tables["VAStateTax"], "Minimum<=" + yrtaxable + " And Maximum>=" + yrtaxable);
                yrtaxable = yrtaxable - System.Convert.ToDouble(drv["Minimum"]);
                // The state tables' Percentage is applied as a fraction, without the /100 used for
                // the federal and AEIC tables.
                tax = System.Convert.ToDouble(drv["MinDue"]) + yrtaxable * System.Convert.ToDouble(drv["Percentage"]);
                // Rounding happens on the yearly figure; the per-check quotient below is left
                // unrounded.
                tax = Math.Round(tax, 0);
                tax = tax / ippaydiv;
                return tax < 0 ? 0 : tax;
            }
            catch (Exception ex)
            {
                // Puts this module's text in front of the existing Msg.
                this.Emp.Msg = "CalVATax module: " + ex.Message + ": " + this.Emp.Msg;
                return 0;
            }
        }

        /// <summary>
        /// Kentucky: annualizes StateTaxable, subtracts the standard deduction from the KYOther
        /// row, applies the yearly bracket, then takes a per-exemption credit off the yearly tax
        /// before dividing by the pay periods.
        /// </summary>
        private double CalcKYTax()
        {
            double kyexemption = 0;
            double kydeduction = 0;
            double yearlyTaxable = 0;
            double overMinimum = 0;
            int periods = 0;
            DataRowView drv;
            double tax = 0;

            try
            {
                drv = this.getRow(this.ds.Tables["KYOther"], "");
                // The exemption is a credit against the computed yearly tax, not a deduction from
                // income.
                kyexemption = System.Convert.ToDouble(drv["Exemption"]) * this.Emp.StateExemptions;
                kydeduction = System.Convert.ToDouble(drv["StandardDeduction"]);

                switch (this.Emp.PayPeriod)
                {
                    case "Daily":
                        periods = System.Convert.ToInt32(Factor.Daily);
                        break;
                    case "Weekly":
                        periods = System.Convert.ToInt32(Factor.Weekly);
                        break;
                    case "Biweekly":
                        periods = System.Convert.ToInt32(Factor.BiWeekly);
                        break;
                    case "Semimonthly":
                        periods = System.Convert.ToInt32(Factor.SemiMonthly);
                        break;
                    case "Monthly":
                        periods = System.Convert.ToInt32(Factor.Monthly);
                        break;
                }
                yearlyTaxable = 0;
                yearlyTaxable = this.Emp.StateTaxable * periods;
                yearlyTaxable = yearlyTaxable - kydeduction;
                if (yearlyTaxable < 0)
                    yearlyTaxable = 0;

                // A yearly amount outside every bracket gives 0.
                drv = this.getRow(this.ds.Tables["KYStateTax"], "Minimum<=" + yearlyTaxable + " And Maximum>=" + yearlyTaxable);
                if (drv == null)
                    return 0;
                overMinimum = yearlyTaxable - System.Convert.ToDouble(drv["Minimum"]);
                tax = System.Convert.ToDouble(drv["MinDue"]) + overMinimum * System.Convert.ToDouble(drv["Percentage"]);
                tax = tax - kyexemption;
                // Example: a yearly bracket tax of 2000 minus credits of 60 over 26 periods gives
                // about 74.62, not rounded; a negative result is floored to 0 on return.
                tax = tax / periods;
                return (tax < 0) ? 0 : tax;
            }
            catch (Exception ex)
            {
                this.Emp.Msg = this.Emp.Msg + " CalcKYTax module: " + ex.Message + ": " + this.Emp.Msg;
                return 0;
            }

        }

        /// <summary>
        /// North Carolina: annualized gross decides which allowance column applies, the per-period
        /// allowance times state exemptions comes off the per-period gross, and the result is taxed
        /// from a per-period grid chosen by status code and pay period.
        /// </summary>
        private double CalcNCTax()
        {
            double ncallowance = 0;
            double gretamount = 0;
            int impaydiv = 0;
            double  tax = 0;
            string allowanceColumn = "";
            char statusCode = ' ';
            double gross = 0;
            DataRowView drv;

            try
            {
                gross = this.Emp.grossamt;
                drv = this.getRow(this.ds.Tables["NCAllowanceMax"], "");
                // The caps below are yearly, so the check's gross is annualized by the pay periods.
                impaydiv = System.Convert.ToInt32(Enum.Parse(typeof(Factor), this.Emp.PayPeriod, true));
                // Annualized only for the threshold comparisons; gretamount is reassigned to a
                // per-period figure after the switch.
                gretamount = gross * impaydiv;
                // Substring(0, 6) throws when FilingStatus is shorter than six characters. Any
                // status other than Single or Married leaves allowanceColumn empty, and the lookup on that
                // column then fails into the catch.
                switch (this.Emp.FilingStatus.Substring(0, 6))
                {
                    case "Single":
                        // HeadOfHousehold overrides both Single and Married, choosing code 'H' and
                        // the HeadOfHousehold threshold.
                        if (this.Emp.HeadOfHousehold)
                        {
                            statusCode = 'H';
                            // Below the threshold the Column1 allowance applies; at or above it,
                            // Column2 does.
                            if (gretamount < System.Convert.ToDouble(drv["HeadOfHousehold"]))
                                allowanceColumn = "Column1";
                            else
                                allowanceColumn = "Column2";
                        }
                        else
                        {
                            statusCode = 'S';
                            if (gretamount < System.Convert.ToDouble(drv["Single"]))
                                allowanceColumn = "Column1";
                            else
                                allowanceColumn = "Column2";
                        }
                        break;
                    case "Marrie":
                        if (this.Emp.HeadOfHousehold)
                        {
                            statusCode = 'H';
                            if (gretamount < System.Convert.ToDouble(drv["HeadOfHousehold"]))
                                allowanceColumn = "Column1";
                            else
                                allowanceColumn = "Column2";
                        }
                        else
                        {
                            statusCode = 'M';
                            if (gretamount < System.Convert.ToDouble(drv["Married"]))
                                allowanceColumn = "Column1";
                            else
                                allowanceColumn = "Column2";
                        }
                        break;
                    default:
                        break;
                }
                // NCAllowances holds one row per pay period, matched on its Period column.
                drv = this.getRow(this.ds.Tables["NCAllowances"], "Period='" + this.Emp.PayPeriod + "'");
                ncallowance = System.Convert.ToDouble(drv[allowanceColumn]) * this.Emp.StateExemptions;
                gretamount = gross - ncallowance;
                if (gretamount < 0)
                    gretamount = 0;

                // The grid name joins NC, the status code and the PayPeriod text, so a single
                // weekly employee uses NCSWeekly; a name with no table makes Tables return null
                // and the lookup throws.
                drv = this.getRow(this.ds.Tables["NC" + statusCode + this.Emp.PayPeriod], "Minimum<=" + gretamount + " And Maximum>=" + gretamount);
                if (drv == null)
                    return 0;

                // Tax is amount × Percentage − Less, rounded to whole units: 600 × 0.0525 − 5 =
                // 26.5, which Math.Round's default round-half-to-even makes 26.
                tax = gretamount * System.Convert.ToDouble(drv["Percentage"]) - System.Convert.ToDouble(drv["Less"]);
                tax = Math.Round(tax, 0);
                return (tax < 0) ? 0 : tax;
            }
            catch (Exception ex)
            {
                this.Emp.Msg = this.Emp.Msg + " CalcNCTax module: " + ex.Message + ": " + this.Emp.Msg;
                return 0;
            }
        }

        /// <summary>
        /// Rhode Island: the per-period exemption applies only while StateTaxable is at or below
        /// that period's Max column, then the single or married per-period grid gives MinDue plus
        /// the excess over Minimum times Percentage, unrounded.
        /// </summary>
        private double CalcRITax()
        {
            double exemption = 0;
            string gridtable = "";
            double tax = 0;
            double taxable = 0;
            double gretamount = 0;
            DataRowView drv;

            try
            {
                // RIExemptions is read as one row holding, for each pay period, an amount per
                // exemption and a ceiling column.
                drv = this.getRow(this.ds.Tables["RIExemptions"], "");
                gretamount = this.Emp.grossamt;

                switch (this.Emp.PayPeriod)
                {
                    case "Daily":
                        if (this.Emp.StateTaxable <= System.Convert.ToDouble(drv["DailyMax"]))
                            exemption = System.Convert.ToDouble(drv["Daily"]) * this.Emp.StateExemptions;
                        else exemption = 0;
                        break;
                    case "Weekly":
                        if (this.Emp.StateTaxable <= System.Convert.ToDouble(drv["WeeklyMax"]))
                            exemption = System.Convert.ToDouble(drv["Weekly"]) * this.Emp.StateExemptions;
                        else exemption = 0;
                        break;
                    case "Biweekly":
                        if (this.Emp.StateTaxable <= System.Convert.ToDouble(drv["BiweeklyMax"]))
                            exemption = System.Convert.ToDouble(drv["Biweekly"]) * this.Emp.StateExemptions;
                        else exemption = 0;
                        break;
                    case "Semimonthly":
                        if (this.Emp.StateTaxable <= System.Convert.ToDouble(drv["SemimonthlyMax"]))
                            exemption = System.Convert.ToDouble(drv["Semimonthly"]) * this.Emp.StateExemptions;
                        else exemption = 0;
                        break;
                    case "Monthly":
                        if (this.Emp.StateTaxable <= System.Convert.ToDouble(drv["MonthlyMax"]))
                            exemption = System.Convert.ToDouble(drv["Monthly"]) * this.Emp.StateExemptions;
                        else exemption = 0;
                        break;
                }

                // Only the exact string "Single" uses the single grid; every other status, head of
                // household included, uses RIM.
                if (this.Emp.FilingStatus == "Single")
                    gridtable = "RIS" + this.Emp.PayPeriod;
                else
                    gridtable = "RIM" + this.Emp.PayPeriod;

                taxable = this.Emp.StateTaxable - exemption;
                if (taxable < 0)
                    taxable = 0;
                
                drv = this.getRow(this.ds.Tables[gridtable], "Minimum<=" + taxable + " And Maximum>=" + taxable);
                if (drv == null)
                    return 0;

                // gretamount, first set to gross, is reused here for the amount over the bracket
                // minimum.
                gretamount = taxable - System.Convert.ToDouble(drv["Minimum"]);
                tax = System.Convert.ToDouble(drv["MinDue"]) + gretamount * System.Convert.ToDouble(drv["Percentage"]);
                return tax < 0 ? 0 : tax;
            }
            catch (Exception ex)
            {
                this.Emp.Msg = this.Emp.Msg + " CalRITax module: " + ex.Message + ": " + this.Emp.Msg;
                return 0;
            }
        }

        /// <summary>
        /// California: tax is zero when gross is at or below the low-income threshold; otherwise
        /// gross minus the estimated deduction and the standard deduction is taxed from the status
        /// grid, and an exemption credit comes off that tax.
        /// </summary>
        private double CalcCATax()
        {
            double castdexempt = 0;
            double tax = 0;
            double estimatedDeduction = 0;
            double taxable = 0;
            string gridtable = null;
            double exemptionCredit = 0;
            DataRowView drv;

            try
            {
                drv = this.getRow(this.ds.Tables["CALowIncome"], "PayPeriod='" + this.Emp.PayPeriod + "'");
                // Every status other than "Single" uses the married columns, split by whether
                // StateExemptions is at most 1 or 2 and above.
                switch (this.Emp.FilingStatus)
                {
                    case "Single":
                        if (this.Emp.HeadOfHousehold)
                            castdexempt = System.Convert.ToDouble(drv["SingleHeadHousehold"]);
                        else
                            castdexempt = System.Convert.ToDouble(drv["Single"]);
                        break;
                    default:
                        if (this.Emp.StateExemptions <= 1)
                            castdexempt = System.Convert.ToDouble(drv["Married1OrLess"]);
                        else
                            castdexempt = System.Convert.ToDouble(drv["Married2OrMore"]);
                        break;
                }
                // Example: a threshold of 300 with a gross of 300 returns 0, while a gross of 301
                // goes on to the full calculation.
                if (castdexempt >= this.Emp.grossamt)
                {
                    return 0;
                }
                else
                {
                    // Rows for 1 to 10 allowances hold the whole deduction for that count; above
                    // 10 the Allowances=1 value is multiplied by the count, so 12 weekly
                    // allowances use 12 × that weekly value. Zero or fewer gives no deduction.
                    if (this.Emp.AdditionalAllowances > 0)
                        if (this.Emp.AdditionalAllowances > 10)
                        {
                            drv = this.getRow(this.ds.Tables["CAEstimatedDeduction"], "Allowances=1");
                            estimatedDeduction = System.Convert.ToDouble(drv[this.Emp.PayPeriod]) * this.Emp.AdditionalAllowances;
                        }
                        else
                        {
                            drv = this.getRow(this.ds.Tables["CAEstimatedDeduction"], "Allowances=" + this.Emp.AdditionalAllowances);
                            estimatedDeduction = System.Convert.ToDouble(drv[this.Emp.PayPeriod]);
                        }
                    taxable = this.Emp.grossamt - estimatedDeduction;
                    // castdexempt is reused here for the standard deduction, picked by the same
                    // status rules as the threshold.
                    drv = this.getRow(this.ds.Tables["CAStandardDeduction"], "PayPeriod='" + this.Emp.PayPeriod + "'");
                    switch (this.Emp.FilingStatus)
                    {
                        case "Single":
                            if (this.Emp.HeadOfHousehold)
                                castdexempt = System.Convert.ToDouble(drv["SingleHeadHousehold"]);
                            else
                                castdexempt = System.Convert.ToDouble(drv["Single"]);
                            break;
                        default:
                            if (this.Emp.StateExemptions <= 1)
                                castdexempt = System.Convert.ToDouble(drv["Married1OrLess"]);
                            else
                                castdexempt = System.Convert.ToDouble(drv["Married2OrMore"]);
                            break;
                    }
                    // taxable is not floored at zero; when no grid row covers a negative value,
                    // getRow returns null and the method returns 0.
                    taxable = taxable - castdexempt;

                    // Head of household counts only with the "Single" status; all other statuses
                    // use the CAM grid.
                    if (this.Emp.FilingStatus == "Single")
                    {
                        if (this.Emp.HeadOfHousehold) gridtable = "CAH" + this.Emp.PayPeriod;
                        else gridtable = "CAS" + this.Emp.PayPeriod;
                    }
                    else
                        gridtable = "CAM" + this.Emp.PayPeriod;
                    drv = this.getRow(this.ds.Tables[gridtable], "Minimum<=" + taxable + " And Maximum>=" + taxable);
                    if (drv == null)
                        return 0;
                    tax = (taxable - System.Convert.ToDouble(drv["Minimum"])) * System.Convert.ToDouble(drv["Percentage"]) +
                        System.Convert.ToDouble(drv["MinDue"]);
                    // The exemption credit follows the same rule as the estimated deduction, a
                    // 1-to-10 row or the row-1 value times the count, keyed on StateExemptions.
                    if (this.Emp.StateExemptions > 0)
                        if (this.Emp.StateExemptions > 10)
                        {
                            drv = this.getRow(this.ds.Tables["CAExemptionAllowance"], "Allowances=1");
                            exemptionCredit = System.Convert.ToDouble(drv[this.Emp.PayPeriod]) * this.Emp.StateExemptions;
                        }
                        else
                        {
                            drv = this.getRow(this.ds.Tables["CAExemptionAllowance"], "Allowances=" + this.Emp.StateExemptions);
                            exemptionCredit = System.Convert.ToDouble(drv[this.Emp.PayPeriod]);
                        }
                    tax = tax - exemptionCredit;
                    return tax < 0 ? 0 : tax;
                }
            }
            catch (Exception ex)
            {
                this.Emp.Msg = this.Emp.Msg + " CalCATax module: " + ex.Message + ": " + this.Emp.Msg;
                return 0;
            }
        }

        /// <summary>
        /// Minnesota: annualizes StateTaxable with its own period counts, subtracts 3700 per state
        /// exemption, finds the bracket for the filing status, and divides the yearly tax back to
        /// one period, rounded to whole units.
        /// </summary>
        private double CalcMNTax()
        {
            int period = 0;
            double gretstemp;
            double gretsmissed;
            double yearlyTaxable;
            DataRowView drv;

            try
            {
                period = 0;
                switch (this.Emp.PayPeriod)
                {
                    case "Daily":
                        // Daily uses 360 here, not Factor.Daily's 260.
                        period = 360;
                        break;
                    case "Weekly":
                        period = 52;
                        break;
                    case "Biweekly":
                        period = 26;
                        break;
                    case "Semimonthly":
                        period = 24;
                        break;
                    case "Monthly":
                        period = 12;
                        break;
                }
                gretstemp = 0;
                gretsmissed = 0;
                yearlyTaxable = 0;
                gretstemp = this.Emp.StateTaxable * period;
                gretsmissed = this.Emp.StateExemptions * 3700;
                yearlyTaxable = gretstemp - gretsmissed;
                // The trimmed Status column is compared with the first letter of FilingStatus, so
                // "Single" and "Married Filing Jointly" match S and M; an empty FilingStatus makes
                // Substring throw into the catch.
                drv = this.getRow(this.ds.Tables["MNTable"], "Minimum<=" + yearlyTaxable + " And Maximum>=" + yearlyTaxable +
                    " And TRIM(Status)='" + this.Emp.FilingStatus.Substring(0, 1) + "'");
                if (drv == null)
                    return 0;
                // Yearly tax is (yearly − Subtract) × Percentage + Add: 40000 with Subtract 30000,
                // Percentage 0.068 and Add 1600 gives 2280, and weekly 2280 / 52 rounds to 44.
                gretsmissed = (yearlyTaxable - System.Convert.ToDouble(drv["Subtract"])) * System.Convert.ToDouble(drv["Percentage"]) +
                    System.Convert.ToDouble(drv["Add"]);
                gretstemp = Math.Round(gretsmissed / period, 0);
                return (gretstemp < 0) ? 0 : gretstemp;
            }
            catch (Exception ex)
            {
                this.Emp.Msg = this.Emp.Msg + " CalMNTax module: " + ex.Message + ": " + this.Emp.Msg;
                return 0;
            }
        }

        /// <summary>
        /// Ohio: the per-period exemption times state exemptions comes off StateTaxable, and one
        /// per-period grid named OH plus PayPeriod gives the tax, unrounded and with no
        /// filing-status split.
        /// </summary>
        private double CalcOHTax()
        {
            double exemption = 0;
            string gridtable = "";
            double tax = 0;
            double overMinimum = 0;
            double taxable = 0;
            DataRowView drv;

            try
            {
                // taxable is first set to gross but is overwritten below by StateTaxable minus the
                // exemption.
                taxable = this.Emp.grossamt;
                drv = this.getRow(this.ds.Tables["OHExemptions"], "");
                switch (this.Emp.PayPeriod)
                {
                    case "Daily":
                        exemption = System.Convert.ToDouble(drv["Daily"]) * this.Emp.StateExemptions;
                        break;
                    case "Weekly":
                        exemption = System.Convert.ToDouble(drv["Weekly"]) * this.Emp.StateExemptions;
                        break;
                    case "Biweekly":
                        exemption = System.Convert.ToDouble(drv["Biweekly"]) * this.Emp.StateExemptions;
                        break;
                    case "Semimonthly":
                        exemption = System.Convert.ToDouble(drv["Semimonthly"]) * this.Emp.StateExemptions;
                        break;
                    case "Monthly":
                        exemption = System.Convert.ToDouble(drv["Monthly"]) * this.Emp.StateExemptions;
                        break;
                }
                gridtable = "OH" + this.Emp.PayPeriod;
                taxable = this.Emp.StateTaxable - exemption;
                if (taxable < 0) taxable = 0;
                drv = this.getRow(this.ds.Tables[gridtable], "Minimum<=" + taxable + " And Maximum>=" + taxable);
                if (drv == null) return 0;
                overMinimum = taxable - System.Convert.ToDouble(drv["Minimum"]);
                tax = System.Convert.ToDouble(drv["MinDue"]) + overMinimum * System.Convert.ToDouble(drv["Percentage"]);
                return (tax < 0) ? 0 : tax;
            }
            catch (Exception ex)
            {
                this.Emp.Msg = this.Emp.Msg + " CalOHTax module: " + ex.Message + ": " + this.Emp.Msg;
                return 0;
            }
        }

        /// <summary>
        /// Oklahoma: the same per-period exemption and grid pattern as Rhode Island but with no
        /// exemption ceiling, and the tax is rounded to whole units.
        /// </summary>
        private double CalcOKTax()
        {
            double exemption = 0;
            string gridtable = "";
            double tax = 0;
            double taxable = 0;
            double gretamount = 0;
            DataRowView drv;

            try
            {
                drv = this.getRow(this.ds.Tables["OKExemptions"], "");
                gretamount = this.Emp.grossamt;
                switch (this.Emp.PayPeriod)
                {
                    case "Daily":
                        exemption = System.Convert.ToDouble(drv["Daily"]) * this.Emp.StateExemptions;
                        break;
                    case "Weekly":
                        exemption = System.Convert.ToDouble(drv["Weekly"]) * this.Emp.StateExemptions;
                        break;
                    case "Biweekly":
                        exemption = System.Convert.ToDouble(drv["Biweekly"]) * this.Emp.StateExemptions;
                        break;
                    case "Semimonthly":
                        exemption = System.Convert.ToDouble(drv["Semimonthly"]) * this.Emp.StateExemptions;
                        break;
                    case "Monthly":
                        exemption = System.Convert.ToDouble(drv["Monthly"]) * this.Emp.StateExemptions;
                        break;
                }
                // Only the exact string "Single" picks OKS; all other statuses use OKM.
                if (this.Emp.FilingStatus == "Single")
                    gridtable = "OKS" + this.Emp.PayPeriod;
                else
                    gridtable = "OKM" + this.Emp.PayPeriod;

                taxable = this.Emp.StateTaxable - exemption;
                if (taxable < 0)
                    taxable = 0;
                
                drv = this.getRow(this.ds.Tables[gridtable], "Minimum<=" + taxable + " And Maximum>=" + taxable);
                if (drv == null)
                    return 0;
                gretamount = taxable - System.Convert.ToDouble(drv["Minimum"]);
                tax = System.Convert.ToDouble(drv["MinDue"]) + gretamount * System.Convert.ToDouble(drv["Percentage"]);
                tax = Math.Round(tax, 0);
                return tax < 0 ? 0 : tax;
            }
            catch (Exception ex)
            {
                this.Emp.Msg = this.Emp.Msg + " CalOKTax module: " + ex.Message + ": " + this.Emp.Msg;
                return 0;
            }
        }

        /// <summary>
        /// Michigan: a flat rate, with Perc from the MIAllowance row stored as a whole percent,
        /// applied to StateTaxable minus the per-period exemption times state exemptions.
        /// </summary>
        private double CalcMITax()
        {
            string strsql = null;
            double exemption = 0;
            double gretstemp = 0;
            double gretexempt = 0;
            DataRowView drv;

            try
            {
                drv = this.getRow(this.ds.Tables["MIAllowance"], "");
                gretstemp = this.Emp.grossamt;
                strsql = "SELECT * FROM MIAllowance";
                // Appends the query text as a new line to Msg on every call, so Msg is not empty
                // after a Michigan calculation that succeeds.
                this.Emp.Msg = this.Emp.Msg + Environment.NewLine + strsql;
                switch (this.Emp.PayPeriod)
                {
                    case "Daily":
                        exemption = System.Convert.ToDouble(drv["Daily"]) * this.Emp.StateExemptions;
                        break;
                    case "Weekly":
                        exemption = System.Convert.ToDouble(drv["Weekly"]) * this.Emp.StateExemptions;
                        break;
                    case "Biweekly":
                        exemption = System.Convert.ToDouble(drv["Biweekly"]) * this.Emp.StateExemptions;
                        break;
                    case "Semimonthly":
                        exemption = System.Convert.ToDouble(drv["Semimonthly"]) * this.Emp.StateExemptions;
                        break;
                    case "Monthly":
                        exemption = System.Convert.ToDouble(drv["Monthly"]) * this.Emp.StateExemptions;
                        break;
                }
                gretexempt = System.Convert.ToDouble(drv["Perc"]);
                // Example: StateTaxable 1000, exemption 100 and Perc 4.25 give 900 × 4.25 / 100 =
                // 38.25.
                gretstemp = (this.Emp.StateTaxable - exemption) * gretexempt / 100;
                return (gretstemp < 0) ? 0 : gretstemp;
            }
            catch (Exception ex)
            {
                // As in the Virginia method, this module's text goes in front of the existing Msg.
                this.Emp.Msg = "CalMITax module: " + ex.Message + ": " + this.Emp.Msg;
                return 0;
            }
        }
    }
}
