// Stand-in for the outside licence library (DLLLicenseManager.ClassLicenseManager), which can't be had.
// It is a licence server stand-in that always refuses: it makes no key and decodes none, so the
// program's own licence checks run as written and nothing gets past them.
using System;

namespace DLLLicenseManager
{
    public class ClassLicenseManager
    {
        private const string Refusal = "The licence server stand-in refuses: it issues no licence key and decodes none.";

        public ClassLicenseManager(string password, string key)
        {
        }

        public string DecodeLicenseKey(string licenseKey)
        {
            throw new InvalidOperationException(Refusal);
        }

        public string EncodeLicenseKey(string licenseInfo, string secret)
        {
            throw new InvalidOperationException(Refusal);
        }
    }
}
