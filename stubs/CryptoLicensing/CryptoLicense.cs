// Stand-in for LogicNP.CryptoLicensing's CryptoLicense, with only the members the program calls
// (SecurityMangement). It always refuses: whatever licence code and validation key it is given,
// the status is never valid and no usage days remain.
namespace LogicNP.CryptoLicensing
{
    /// <summary>The program takes the default (zero) status as the valid one.</summary>
    public enum LicenseStatus
    {
        Valid = 0,
        Invalid = 1
    }

    public class CryptoLicense
    {
        public CryptoLicense()
        {
        }

        public CryptoLicense(string licenseCode, string validationKey)
        {
        }

        public LicenseStatus Status
        {
            get { return LicenseStatus.Invalid; }
        }

        public int RemainingUsageDays
        {
            get { return 0; }
        }
    }
}
