using System.Data;
using System.IO;
using LocalCalculator;
using Xunit;

// Built from the TaxTables.xml shipped with LordeTra (2008 figures): weekly allowance 67.31,
// SS 6.2% up to 102000, Medicare 1.45%, advance EIC Perc2 9.588.
public class CalcTests
{
    // Reads the tables and keeps the Fed and AEIC rows of the employee as the program's loader does.
    static DataSet Tables(string payPeriod, string filingStatus)
    {
        var ds = new DataSet();
        ds.ReadXml(Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory, "TaxTables.xml"));
        string fedStatus = filingStatus == "Single" ? "Single" : "Married";
        foreach (DataRow row in ds.Tables["Fed"].Select())
            if ((string)row["PayPeriod"] != payPeriod || (string)row["FilingStatus"] != fedStatus) row.Delete();
        foreach (DataRow row in ds.Tables["AEIC"].Select())
            if ((string)row["PayPeriod"] != payPeriod || (string)row["FilingStatus"] != filingStatus) row.Delete();
        return ds;
    }

    static Employee Weekly(double gross, double ytd = 0, bool aeic = false) => new Employee
    {
        PayPeriod = "Weekly", FilingStatus = "Single", Allowance = 1, StateExemptions = 1,
        grossamt = gross, YTDGross = ytd, AEIC = aeic
    };

    static Employee Check(Employee emp)
    {
        new Calc(Tables(emp.PayPeriod, emp.FilingStatus), emp, 0, 0).CalculateTempCheck();
        Assert.Null(emp.Msg);
        return emp;
    }

    [Fact]
    public void FederalTaxIsMinDuePlusPercentOverMinimum()
    {
        // 800 less one allowance (67.31) = 732.69, in the weekly single bracket
        // 653-1533: 82.95 + (732.69 - 653) * 25% = 102.87
        var emp = Check(Weekly(800));
        Assert.Equal(732.69, emp.FedTaxable, 2);
        Assert.Equal(102.87, emp.FedTax, 2);
    }

    [Fact]
    public void SocialSecurityStopsAtTheWageBase()
    {
        // YTD 101800 + 500 crosses 102000 by 300: SS on 200 = 12.40; Medicare on all 500 = 7.25
        var crossing = Check(Weekly(500, 101800));
        Assert.Equal(12.40, crossing.SSTax, 2);
        Assert.Equal(7.25, crossing.MedicareTax, 2);
        // YTD already past 102000: no SS, Medicare still 7.25
        var past = Check(Weekly(500, 102500));
        Assert.Equal(0, past.SSTax, 2);
        Assert.Equal(7.25, past.MedicareTax, 2);
    }

    [Fact]
    public void TipsAreTaxedOnce()
    {
        // 600 gross and 50 of tips: SS and Medicare on 650
        var emp = Weekly(600);
        emp.TipsEarned = 50;
        Check(emp);
        Assert.Equal(650, emp.SSMedTaxable, 2);
        Assert.Equal(40.30, emp.SSTax, 2);
        Assert.Equal(9.425, emp.MedicareTax, 3);
        // 650 less one allowance (67.31), with the tips and the allowance counted once
        Assert.Equal(582.69, emp.TaxableAmt, 2);
        // Crossing the cap: 101800 + 550 is 350 over, so SS on 200 = 12.40
        var crossing = Weekly(500, 101800);
        crossing.TipsEarned = 50;
        Assert.Equal(12.40, Check(crossing).SSTax, 2);
    }

    [Fact]
    public void AdvanceEICPhasesDownAboveAmount2()
    {
        // weekly single: Amount2 302.69, PaymentAmt 33.65; 400 gives 33.65 - 9.588% * 97.31 = 24.32
        Assert.Equal(24.32, Check(Weekly(400, aeic: true)).AEICAmt, 2);
        // 700 gives 33.65 - 9.588% * 397.31 = -4.44, floored at 0
        Assert.Equal(0, Check(Weekly(700, aeic: true)).AEICAmt, 2);
    }

    // A weekly single employee with one exemption in the given state, and that state's tax.
    static double StateTax(string state, double gross)
    {
        var emp = Weekly(gross);
        emp.TaxState = state;
        double tax = new Calc(Tables("Weekly", "Single"), emp, 0, 0).CalcStateTax();
        Assert.Null(emp.Msg);
        return tax;
    }

    [Fact]
    public void StateTaxIsFiguredOnYearlyPay()
    {
        // Virginia: 500 * 52 - (3000 + 930 for one exemption) = 22070; over 17000: 720 + 5070 *
        // 5.75% = 1011.525, rounded 1012, over 52 = 19.46
        Assert.Equal(19.46, StateTax("VA", 500), 2);
        // North Carolina: 1200 a week is 62400 a year, over the single cap of 60000, so one
        // exemption is 38.46: 1161.54 * 7% - 6.49 = 74.82, rounded 75
        Assert.Equal(75, StateTax("NC", 1200), 2);
    }
}
