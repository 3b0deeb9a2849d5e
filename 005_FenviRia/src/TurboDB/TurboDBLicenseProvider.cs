/*
 * Supplies TurboDB licenses to the .NET component licensing system by getting an encrypted key,
 * decrypting it with TurboDBCrypt and validating it with TestKey. At runtime, GetLicense first
 * tries the key saved in the license context. If there is none, it tries the assembly recorded on
 * a TurboDBConnection instance. Otherwise it reads a .lic file from a directory found through the
 * design-time type resolution service, the module's folder or a registry entry. At design time the
 * validated key is re-encrypted and saved in the context for the runtime path to read back.
 * Failures surface as LicenseException, which is rethrown or turned into a null license depending
 * on allowExceptions.
 */
using System;
using System.IO;
using System.ComponentModel;
using System.Data;
using System.Data.Common;
using System.Globalization;
using System.Text;
using FenviRia.Utilities;
using Microsoft.Win32;

namespace FenviRia.TurboDB
{
    /// <summary>
    /// Contains functions that load or create license keys.
    /// </summary>
    public class TurboDBLicenseProvider : LicenseProvider
    {
        /// <summary>
        /// One shared instance handles decrypting saved runtime keys, decrypting .lic file data and
        /// re-encrypting keys saved at design time.
        /// </summary>
        private FenviRia.Utilities.TurboDBCrypt crypt = new TurboDBCrypt();

        /// <summary>
        /// Both factors are passed negated to CalcKey, and the product is cast to uint to form the
        /// cipher key for every Decrypt and Encrypt call here. Saved keys and files only decrypt to
        /// a valid key when they were encrypted with the same factors.
        /// </summary>
        private const int keyFactor1 = 3534;
        private const int keyFactor2 = -97809;

        #region Local Functions

        #region Test Key
        /// <summary>
        /// Tests the product code and expiration. On success returns true.
        /// </summary>
        protected bool TestKey(string key, LicenseUsageMode usageMode, Type type, object instance)
        {
            // Checks a decrypted 256-character key. The install date at offset 68 (two-digit day,
            // two-digit month, four-digit year, separated by dots) must parse and, unless it is
            // the exempt sentinel date, must lie between the fixed lower bound and now. The
            // five-digit edition at offset 80 must be 0 (trial) or 2 (standard).
            DateTime installDate;
            ushort edition;
            try
            {
                #region key exists
                if (key.Length != 256) //this item should always be at a fixed size
                    throw new LicenseException(type, instance, "The license information for TurboDB is damaged (wrong length).");

                string s = key.Substring(68, 10);
                installDate = DateTime.ParseExact(s, "dd\\.MM\\.yyyy", null, DateTimeStyles.None);
                if (installDate != new DateTime(1899, 12, 30))  // Jet day 0 (0 missing)
                {
                    if ((installDate > DateTime.Now) || (installDate < new DateTime(2005, 10, 01)))
                    {
                        throw new LicenseException(type, instance, "The license information for TurboDB is damaged (invalid date).");
                    }
                }

                // The edition is parsed from five characters, so a zero-padded 00002 gives 2.
                // Non-numeric text, or a value outside the ushort range, throws and is rewrapped
                // by the general catch below.
                edition = ushort.Parse(key.Substring(80, 5), NumberStyles.Number);
                switch (edition)
                {
                    case 0:         // Trial
                    case 2:         // Standard
                        break;
                    default:
                        throw new LicenseException(type, instance, "The license information for TurboDB is damaged (invalid edition).");
                }
                #endregion
            }
            catch (LicenseException)
            {
                // Rethrows the specific damage messages unchanged, so the general catch below does
                // not replace them.
                throw;
            }
            catch (Exception)
            {
                // Any other failure, such as a date or edition that fails to parse, becomes a
                // generic damaged-data LicenseException.
                throw new LicenseException(type, instance, "The license information for TurboDB is damaged (invalid data).");
            }

            // Check runtime expiration
            if ((usageMode == LicenseUsageMode.Runtime) && (edition == 0) && (DateTime.Today > installDate.AddDays(3)))
            {
                // Trial expiry is enforced only in runtime mode. With an install day N, the key
                // works through N+3 and fails from N+4, because the test is Today > install + 3
                // days. At design time an old trial key passes and GetLicense re-dates it.
                throw new LicenseException(type, instance, "TRIAL EDITION\r\nThis application uses the trial edition of TurboDB and runs for three days starting at the time of program creation. This period has now expired. Recompile the program to make it work for another three days.");
            }

            // Standard returns true. Trial returns false, which GetLicense treats as the signal to
            // refresh the key's install date.
            return (edition == 2); // Component is licensed if edition = EDITION_STANDARD;
        }
        #endregion

        #endregion

        #region Overriden Methods
        /// <summary>
        /// Loads license key from .lic file.
        /// </summary>
        public override License GetLicense(LicenseContext context, Type type, object instance, bool allowExceptions)
        {
            // Stays null when there is no context. Null is also the result when a LicenseException
            // is swallowed because allowExceptions is false.
            TurboDBLicense license = null;
            if (context == null)
                return license;

            try
            {
                // Runtime path: saved keys are stored as encrypted strings with one char per byte,
                // and are turned back into bytes before decrypting.
                if (context.UsageMode == LicenseUsageMode.Runtime)
                {
                    // Look if the assembly has a saved key
                    string key = context.GetSavedLicenseKey(type, null);
                    // If the default lookup finds no saved key, a TurboDBConnection instance can
                    // name the assembly that created it, and that assembly's saved key is tried
                    // instead.
                    if (key == null && instance is TurboDBConnection && ((TurboDBConnection)instance).CreatingAssembly != null)
                        key = context.GetSavedLicenseKey(type, ((TurboDBConnection)instance).CreatingAssembly);
                    
                    // If the assembly has a saved key, read it and use it
                    if (key != null)
                    {
                        // Read deencrypted string as bytes
                        byte[] data = StringToBytes(key);
                        // Decrypts in place. The bytes are then reinterpreted as the plain key
                        // string.
                        crypt.Decrypt(data, 0, (ushort)data.Length, (uint)CalcKey(-keyFactor1, -keyFactor2));
                        key = BytesToString(data);

                        // Test if it is OK
                        TestKey(key, context.UsageMode, type, instance);
                        // TestKey throws on a damaged key or an expired runtime trial, so a
                        // license is built only for keys that pass. Its return value is ignored on
                        // this path.
                        license = new TurboDBLicense(this, key);
                    }
                }
                // Reached at design time, or at runtime when no saved key was found.
                if (license == null)
                {
                    /* Read the license key from the matching license file */
                    string license_dir = null;
                    string license_name;
                    // Types whose full name contains Managed use a separate license file name.
                    if (type.FullName.IndexOf("Managed") >= 0)
                        license_name = "Fenviria.TurboDB.Managed.lic";
                    else
                        license_name = "FenviRia.TurboDB.lic";

                    /* Because the VS GAC may wrongly contain SHADOW COPIES from another
                     * directory (maybe a unit testing result directory), it is better 
                     * to read the path from the design time service. 
                     * Notice! License can be wrongly relocated during VIEW DESIGNER.
                     */
                    System.ComponentModel.Design.ITypeResolutionService service =
                        (System.ComponentModel.Design.ITypeResolutionService)
                        context.GetService(typeof(System.ComponentModel.Design.ITypeResolutionService));
                    // The directory is tried in order: the resolution service path, then the
                    // folder of the type's module, then (at design time only) the registry. Each
                    // later step runs only when the file is not found in the directory from the
                    // previous step.
                    if (service != null)
                        license_dir = Path.GetDirectoryName(service.GetPathOfAssembly(type.Assembly.GetName()));

                    // In production environment the resolve service returns null.
                    if (license_dir == null || !File.Exists(Path.Combine(license_dir, license_name)))
                        license_dir = Path.GetDirectoryName(type.Module.FullyQualifiedName);

                    // The registry fallback reads the default value of an AssemblyFolders subkey.
                    // A missing subkey makes OpenSubKey return null, the next call throws, and the
                    // empty catch leaves license_dir as it was.
                    if (context.UsageMode == LicenseUsageMode.Designtime && (license_dir == null || !File.Exists(Path.Combine(license_dir, license_name))))
                    {
                        try
                        {
                            RegistryKey RK = Registry.LocalMachine
                                .OpenSubKey("SOFTWARE")
                                .OpenSubKey("Microsoft")
                                .OpenSubKey(".NETFramework")
                                .OpenSubKey("AssemblyFolders");
                            if (type.FullName.IndexOf("Managed") >= 0)
                                RK = RK.OpenSubKey("TurboDB Managed");
                            else
                                RK = RK.OpenSubKey("TurboDB 5 for .NET 2.0");
                            license_dir = (string) RK.GetValue(null);
                        }
                        catch (Exception)
                        {
                        }
                    }

                    // Read license key from file system
                    byte[] data = null;
                    try
                    {
                        // Reads the whole file as raw bytes; the BinaryReader encoding does not
                        // affect ReadBytes. Any failure here, including a null directory passed to
                        // Path.Combine, becomes one of two LicenseExceptions.
                        FileStream fs = new FileStream(Path.Combine(license_dir, license_name), FileMode.Open, FileAccess.Read);
                        BinaryReader BR = new BinaryReader(fs, Encoding.UTF8);
                        data = BR.ReadBytes((int)fs.Length);
                        BR.Close();
                        fs.Close();
                    }
                    catch (Exception)
                    {
                        // At runtime, a missing file means no key was embedded when the
                        // application was built, so the message points to licenses.licx. At design
                        // time, the message names the file that could not be loaded.
                        if (context.UsageMode == LicenseUsageMode.Runtime)
                            throw new LicenseException(type, instance, "LICENSE INFORMATION MISSING\r\nThe application has been compiled w/o license information for TurboDB in the licenses.licx file. Refer to the TurboDB documentation for instructions on how to include it.");
                        else
                            throw new LicenseException(type, instance, "The license information for TurboDB cannot be loaded from '"
                                                                      + license_name + @"'. A valid license is obtained either by purchasing TurboDB or by re-installing an evaluation edition.");
                    }

                    // Decrypt license data
                    crypt.Decrypt(data, 0, data.Length, (uint)CalcKey(-keyFactor1, -keyFactor2));
                    string key = BytesToString(data);

                    // keyOK is false only for a trial key, because damaged keys and expired
                    // runtime trials throw inside TestKey.
                    bool keyOK = TestKey(key, context.UsageMode, type, instance);
                    if (!keyOK)
                    {
                        // if the edition is expired, set it to today, so that the trial starts now anew.
                        string sDate = DateTime.Today.ToString("dd\\.MM\\.yyyy");
                        // Replaces the ten date characters at offset 68 with today's date and
                        // keeps the rest of the key. A key saved at design time therefore restarts
                        // the three-day runtime window from today. At runtime the re-dated key is
                        // used only for this license object.
                        key = key.Substring(0, 68) + sDate + key.Substring(78);
                    }
                    license = new TurboDBLicense(this, key);

                    // Make license persistent in the license context
                    if (context.UsageMode == LicenseUsageMode.Designtime)
                    {
                        // Only design time persists the key. It is re-encrypted with the same
                        // cipher key and stored as a one-char-per-byte string, which the runtime
                        // branch above reads back.
                        data = StringToBytes(key);
                        crypt.Encrypt(data, 0, data.Length, (uint)CalcKey(-keyFactor1, -keyFactor2));
                        key = BytesToString(data);
                        context.SetSavedLicenseKey(type, key);
                    }
                }
            }
            catch (LicenseException)
            {
                // A LicenseException from any step is rethrown or turned into a null return,
                // according to allowExceptions. Other exception types are not caught here.
                if (allowExceptions)
                    throw;
                else
                    license = null;
            }
            return license;
        }
        #endregion

        #region Embedded Methods

        /// <summary>
        /// Returns the int product of the two factors; callers cast it to uint to get the cipher
        /// key.
        /// </summary>
        private static int CalcKey(int f1, int f2)
        {
            return f1 * f2;
        }

        #region convert
        /// <summary>
        /// Maps each byte to the char with the same code (0 to 255), giving a string of equal
        /// length. StringToBytes reverses this.
        /// </summary>
        private string BytesToString(byte[] bytes)
        {
            StringBuilder sb = new StringBuilder(bytes.Length);
            sb.Length = bytes.Length;
            for (int i = 0; i < bytes.Length; i++)
            {
                sb[i] = (char)bytes[i];
            }
            return sb.ToString();
        }

        /// <summary>
        /// Keeps only the low 8 bits of each char, so the round trip is exact only for chars up to
        /// 255.
        /// </summary>
        private byte[] StringToBytes(string s)
        {
            byte[] bytes = new byte[s.Length];
            for (int i = 0; i < s.Length; i++)
            {
                bytes[i] = (byte)s[i];
            }
            return bytes;
        }
        #endregion
        #endregion
    }
}
