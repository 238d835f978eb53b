/*
 * Carries one employee's pay inputs and withholding results between the caller and Calc, which
 * reads the inputs and writes FedTax, SSTax, MedicareTax, AEICAmt and the taxable bases back into
 * this same object.
 */
using System;

namespace LocalCalculator
{
    public class Employee
    {
        public string UserName { get; set; }
        public string HDSN { get; set; }
        /// <summary>
        /// Must be spelled Daily, Weekly, Biweekly, Semimonthly or Monthly for Calc, because these
        /// strings also name columns and tables in the rate data.
        /// </summary>
        public string PayPeriod { get; set; }
        public string FilingStatus { get; set; }
        public bool AEIC { get; set; }
        public string TaxState { get; set; }
        public string TaxStateMsg { get; set; }
        public DateTime DateStart { get; set; }
        public int Allowance { get; set; }
        public int AdditionalAllowances { get; set; }
        public int StateExemptions { get; set; }
        public bool HeadOfHousehold { get; set; }
        public double FedTaxable { get; set; }
        public double StateTaxable { get; set; }
        public double SSMedTaxable { get; set; }
        public bool BothSpousesFilingCert { get; set; }
        public double TaxableAmt { get; set; }
        public double grossamt { get; set; }
        public double TipsEarned { get; set; }
        public double FedTax { get; set; }
        public double SSTax { get; set; }
        public double MedicareTax { get; set; }
        public double StateTax { get; set; }
        public double AEICAmt { get; set; }
        public double YTDGross { get; set; }
        public DateTime PayPeriodEnding { get; set; }
        /// <summary>
        /// Collects exception text from Calc's methods.
        /// </summary>
        public string Msg { get; set; }
    }
}
