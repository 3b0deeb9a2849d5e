/*
 * Wraps a 256-character license key for the .NET component licensing model and reads
 * fixed-position fields from it by substring: product code, serial number, user name and company
 * name. The owner provider is stored but not read here.
 */
using System.ComponentModel;

namespace FenviRia.TurboDB
{
    // Stores license key information
    public class TurboDBLicense : License
    {
        private TurboDBLicenseProvider owner;
        private string licenseKey;

        #region Constructor
        public TurboDBLicense(TurboDBLicenseProvider owner, string key)
        {
            this.owner = owner;
            this.licenseKey = key;
        }
        #endregion

        #region Destructor
        public override void Dispose()
        {
        }
        #endregion

        #region Properties
        public override string LicenseKey
        {
            get { return licenseKey; }
        }

        /// <summary>
        /// The product code.
        /// </summary>
        public string ProductCode
        {
            // These offsets are the same ones FenviriaLicense writes when it builds a key. A key
            // that ends before an offset plus its length makes Substring throw.
            get { return licenseKey.Substring(63, 3); }
        }

        /// <summary>
        /// User name of license.
        /// </summary>
        public string UserName
        {
            get { return licenseKey.Substring(99, 40); }
        }

        /// <summary>
        /// Company name of license.
        /// </summary>
        public string CompanyName
        {
            get { return licenseKey.Substring(150, 40); }
        }

        public string SerialNumber
        {
            get { return licenseKey.Substring(87, 12); }
        }
        #endregion
    }
}
