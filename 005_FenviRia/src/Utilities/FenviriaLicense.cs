/*
 * Holds a 256-character license key in a fixed layout and either loads it encrypted from a
 * manifest resource or builds a fresh one. ReadFromResource searches assemblies for a resource set
 * named after the product and decrypts its byte array into the key. The creating constructor fills
 * 256 random letters and digits, then overwrites fixed offsets with the product code, install
 * date, edition, serial number, user and company. On a loaded key, Evaluate must run before
 * Edition or InstallDate hold parsed values, because the loading constructor leaves them at their
 * defaults. CreateData encrypts the key back into the byte form that ReadFromResource expects.
 */
using System;
using System.Text;
using FenviRia.Utilities;

namespace FenviRia.Utilities
{
    /// <summary>
    /// Loads or creates a license key that accompanies all managed assemblies.
    /// </summary>
    internal class FenviriaLicense
    {
        /// <summary>
        /// Static and shared by every instance. It decrypts loaded data and encrypts data in
        /// CreateData.
        /// </summary>
        private static TurboDBCrypt crypt = new TurboDBCrypt();
        /// <summary>
        /// One shared Random feeds RandomReadableChar for both the key padding and the serial
        /// number's random characters.
        /// </summary>
        private static Random rand = new Random();

        /// <summary>
        /// Plain key text, 256 chars when valid; the properties slice it by offset.
        /// </summary>
        string licenseKey;
        /// <summary>
        /// Set by the creating constructor or by Evaluate. For loaded keys it keeps its default
        /// until Evaluate runs.
        /// </summary>
        DateTime installDate;
        byte edition;

        #region Load
        /// <summary>
        /// Reads the license key from the license resource.
        /// </summary>
        /// <param name="callingAssembly">The assembly about to be licensed</param>
        /// <param name="productName">Name of product license file</param>
        /// <param name="code">Crypt code</param>
        /// <returns>License object</returns>
        public static FenviriaLicense ReadFromResource(
            System.Reflection.Assembly callingAssembly, 
            string productName, 
            long code)
        {
            // Stays null when no searched assembly provides a matching resource.
            FenviriaLicense license = null;
            System.Resources.ResourceManager res = null;
            // Spaces are removed. For example, a product name of 'Turbo DB' looks for a resource
            // containing 'TurboDBLicense.resources' and an object named 'TurboDBLic'.
            string productShortName = productName.Replace(" ", "");

            // Look in passed assembly
            if (callingAssembly != null)
                res = CreateResourceManager(callingAssembly, productShortName);

            // Look in entry assembly
            if (res == null)
                res = CreateResourceManager(System.Reflection.Assembly.GetEntryAssembly(), productShortName);

            // Look in loaded assemblies
            if (res == null)
            {
                // Scans every assembly loaded in the current AppDomain and stops at the first one
                // with a matching resource.
                System.Reflection.Assembly[] assemblies = AppDomain.CurrentDomain.GetAssemblies();
                foreach (System.Reflection.Assembly assembly in assemblies)
                {
                    res = CreateResourceManager(assembly, productShortName);
                    if (res != null)
                        break;
                }
            }

            // Search license assembly
            if (res == null)
                res = CreateResourceManager("TurboDBManaged.License", productShortName);

            // Search .NET 2.0 Designer assembly
            if (res == null)
                res = CreateResourceManager("FenviRia.TurboDB.Managed20.Designer", productShortName);

            // Search .NET 2.0 DDEX assembly
            if (res == null)
                res = CreateResourceManager("FenviRia.TurboDB.Managed20.Ddex", productShortName);

            // Read bytes from resource
            if (res != null)
            {
                // The object is cast directly to byte[], then decrypted in place by the
                // constructor using the caller's code narrowed to uint.
                byte[] data = (byte[])res.GetObject(string.Format("{0}Lic", productShortName));
                license = new FenviriaLicense(data, code);
            }

            return license;
        }
        #endregion

        #region Create
        /// <summary>
        /// Creates a license to be used for unit testing only.
        /// </summary>
        public static FenviriaLicense CreateLicense(
            string productCode, 
            byte edition, 
            string userName, 
            string companyName)
        {
            // Thin wrapper around the creating constructor; the key it builds stays unencrypted
            // until CreateData is called.
            return new FenviriaLicense(
                productCode, 
                edition, 
                userName, 
                companyName);
        }

        /// <summary>
        /// Returns the int product of the two factors, the same calculation as the provider's
        /// private CalcKey.
        /// </summary>
        public static int CalcKey(int f1, int f2)
        {
            return f1 * f2;
        }
        #endregion

        #region Embedded functions

        #region load
        /// <summary>
        /// Decrypts the caller's array in place, so afterwards data no longer holds the encrypted
        /// bytes.
        /// </summary>
        public FenviriaLicense(byte[] data, long code)
        {
            // Unencrypt
            crypt.Decrypt(data, 0, data.Length, (uint)code);

            // Copy to string to facilitate substr operations
            licenseKey = BytesToString(data);
        }
        #endregion

        #region create
        /// <summary>
        /// userName needs at least four characters and productCode at least three, or
        /// CreateSerialNumber throws on indexing. User and company names longer than 40 characters
        /// are not truncated and spill past their 40-character slots.
        /// </summary>
        public FenviriaLicense(
            string productCode,
            byte edition,
            string userName,
            string companyName)
        {
            // Store general info
            this.edition = edition;
            installDate = DateTime.Today;

            // Load license with junk data
            StringBuilder sb = new StringBuilder();
            // 256 random letters and digits fill the gaps between fields, so unused positions
            // carry no fixed pattern.
            for (int i = 0; i < 256; i++) 
                sb.Append(RandomReadableChar());

            // Insert the vaild data
            EmbedString(sb, 63, productCode);
            // Writes ten characters at 68 to 77, in the same dot-separated day, month and year
            // form that Evaluate and TestKey parse.
            EmbedString(sb, 68, installDate.ToString("dd\\.MM\\.yyyy"));
            // Zero-pads to five digits, so edition 2 becomes 00002 at offsets 80 to 84.
            EmbedString(sb, 80, edition.ToString("d05"));
            // The serial is written from offset 87; SerialNumber reads twelve characters from
            // there.
            EmbedString(sb, 87, CreateSerialNumber(productCode, userName, companyName));
            // User and company are right-padded with spaces to 40 chars, and the UserName and
            // CompanyName properties trim that padding.
            EmbedString(sb, 99, userName.PadRight(40, ' '));
            EmbedString(sb, 150, companyName.PadRight(40, ' '));

            // Store license key
            licenseKey = sb.ToString();
        }
        #endregion

        #region evaluate license
        /// <summary>
        /// Checks a loaded key for length 256, a parseable install date in the allowed range unless
        /// it is the sentinel, and edition 0 or 2. It stores the parsed date and edition in the
        /// fields. DamagedLicenseError always throws, so each failed check ends evaluation with a
        /// plain Exception.
        /// </summary>
        public void Evaluate(string productName)
        {
            if (licenseKey.Length != 256) //this item should always be at a fixed size
                DamagedLicenseError(productName, "invalid size");
            try
            {
                installDate = DateTime.ParseExact(licenseKey.Substring(68, 10), "dd\\.MM\\.yyyy", null, System.Globalization.DateTimeStyles.None);
            }
            catch (Exception)
            {
                DamagedLicenseError(productName, "install date");
            }
            if (installDate != new DateTime(1899, 12, 30))  // Jet day 0 (0 missing)
            {
                if ((installDate > DateTime.Now) || (installDate < new DateTime(2005, 10, 01)))
                    DamagedLicenseError(productName, "install date");
            }

            try
            {
                // Parsing into a byte means a five-digit value above 255, such as 00300, fails
                // here and is reported as an invalid edition.
                edition = byte.Parse(licenseKey.Substring(80, 5), System.Globalization.NumberStyles.Number);
            }
            catch (Exception)
            {
                DamagedLicenseError(productName, "invalid edition");
            }
            switch (edition)
            {
                case 0:         // Trial
                case 2:         // Standard
                    break;
                default:
                    DamagedLicenseError(productName, "invalid edition");
                    break;
            }
        }
        #endregion

        #region properties
        public string LicenseKey { get { return licenseKey; } }

        /// <summary>
        /// Same offsets the creating constructor writes and TurboDBLicense reads.
        /// </summary>
        public string ProductCode { get { return licenseKey.Substring(63, 3); } }

        public byte Edition { get { return edition; } }

        public string UserName { get { return licenseKey.Substring(99, 40).Trim(); } }

        public string CompanyName { get { return licenseKey.Substring(150, 40).Trim(); } }

        public DateTime InstallDate { get { return installDate; } }

        public string SerialNumber { get { return licenseKey.Substring(87, 12); } }
        #endregion

        #region create license.dll data block
        /// <summary>
        /// Builds a new byte array from the key and encrypts its first 256 bytes, using the code
        /// narrowed to uint. The loading constructor recovers the key when given the same code.
        /// </summary>
        public byte[] CreateData(long code)
        {
            byte[] data = StringToBytes(licenseKey);
            crypt.Encrypt(data, 0, 256, (uint)code);
            return data;
        }
        #endregion
        #endregion

        #region Local Functions

        #region create resource manager
        /// <summary>
        /// Returns a ResourceManager for the first manifest resource whose name contains
        /// productShortName + 'License.resources' after position 0. The '.resources' suffix is
        /// stripped to form the base name that ResourceManager expects. Returns null when the
        /// assembly is null, has no match, or enumeration throws.
        /// </summary>
        private static System.Resources.ResourceManager CreateResourceManager(
            System.Reflection.Assembly assembly, 
            string productShortName)
        {
            System.Resources.ResourceManager res = null;
            if (assembly != null)
            {
                try
                {
                    string[] names = assembly.GetManifestResourceNames();
                    foreach (string name in names)
                    {
                        if (name.IndexOf(productShortName + "License.resources") > 0)
                        {
                            res = new System.Resources.ResourceManager(
                                name.Substring(0, name.Length - ".resources".Length), assembly);
                            break;
                        }
                    }
                }
                catch (Exception)
                {
                }
            }
            return res;
        }
        #endregion

        #region ResourceManager
        /// <summary>
        /// Loads an assembly by name and delegates to the overload above; a load failure yields
        /// null instead of an exception.
        /// </summary>
        private static System.Resources.ResourceManager CreateResourceManager(
            string assemblyName, string productShortName)
        {
            System.Resources.ResourceManager res = null;
            System.Reflection.AssemblyName name = new System.Reflection.AssemblyName();
            name.Name = assemblyName;
            try
            {
                System.Reflection.Assembly assembly = System.Reflection.Assembly.Load(assemblyName);
                if (assembly != null)
                    res = CreateResourceManager(assembly, productShortName);
            }
            catch (Exception)
            {
            }
            return res;
        }
        #endregion

        #region fail
        /// <summary>
        /// Always throws, so no caller continues past it. The message names the product and puts
        /// the reason in parentheses.
        /// </summary>
        private void DamagedLicenseError(string productName, string reason)
        {
            throw new Exception(
                string.Format("The license information for {0} is damaged ({1}).", productName, reason));
        }
        #endregion

        #region conversion
        /// <summary>
        /// Each byte becomes the char with the same code, giving a string of equal length;
        /// StringToBytes reverses it.
        /// </summary>
        private static string BytesToString(byte[] bytes)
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
        /// Keeps only the low 8 bits of each char, so only chars up to 255 round-trip exactly.
        /// </summary>
        private static byte[] StringToBytes(string s)
        {
            byte[] bytes = new byte[s.Length];
            for (int i = 0; i < s.Length; i++)
            {
                bytes[i] = (byte)s[i];
            }
            return bytes;
        }
        #endregion

        #region create serial number
        /// <summary>
        /// Builds a serial number from product, user and company. 
        /// The last character is adjusted by a checksum.
        /// </summary>
        private static string CreateSerialNumber(string productCode, string userName, string companyName)
        {
            // Built from: the first three product-code chars, a dash, a random char, userName[3]
            // shifted up by 4, the last company char shifted down by 12 (or the last user char
            // when the company is null or empty), a dash, the second-to-last user char shifted
            // down by 12, two random chars, and the text 80.
            StringBuilder sb = new StringBuilder();
            sb.Append(productCode.Substring(0, 3));
            sb.Append('-');
            sb.Append(RandomReadableChar());
            sb.Append((char)((int)userName[3] + 4));
            if (string.IsNullOrEmpty(companyName))
                sb.Append((char)((int)userName[userName.Length - 1] - 12));
            else
                sb.Append((char)((int)companyName[companyName.Length - 1] - 12));
            sb.Append('-');
            sb.Append((char)((int)userName[userName.Length - 2] - 12));
            sb.Append(RandomReadableChar());
            sb.Append(RandomReadableChar());
            // Append(int) writes the digits 8 and 0, so the serial ends in '0' (code 48) before
            // the checksum adjustment.
            sb.Append(80);
            // adjust last char by checksum
            int chk = CheckSum(sb);
            // Changes the final '0' so the checksum becomes a multiple of 17. If chk is 200, then
            // 200 % 17 is 13, the last char becomes code 35 and the sum becomes 187. If chk is 10,
            // the last char becomes 48 + 17 - 10 = 55 and the sum becomes 17. CheckSum(sb) is
            // recomputed but equals chk, because sb has not changed yet.
            if (chk > 17)
                sb[sb.Length - 1] = (char)((int)sb[sb.Length - 1] - (CheckSum(sb) % 17));
            else
                sb[sb.Length - 1] = (char)((int)sb[sb.Length - 1] + 17 - (CheckSum(sb) % 17));
            return sb.ToString();
        }

        /// <summary>
        /// Checksum calculator. Sums the characters modulo 256.
        /// </summary>
        /// <param name="s">The serial number so far</param>
        /// <returns>The checksum</returns>
        private static short CheckSum(StringBuilder s)
        {
            // Sums char codes and reduces modulo 256 after each addition, so the result is always
            // in 0 to 255.
            short checksum = 0;
            for (int i = 0; i < s.Length; i++)
                checksum = (short)((checksum + (int)s[i]) % 256);
            return checksum;
        }

        /// <summary>
        /// Provides shufflingly arbitrary chars
        /// </summary>
        private static char RandomReadableChar()
        {
            // Picks uniformly from these 62 letters and digits.
            const string chars = @"abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789";
            return chars[rand.Next(chars.Length)];
        }
        
        /// <summary>
        /// Inserts chars into a SB to overwrite junk.
        /// </summary>
        /// <param name="sb">The string</param>
        /// <param name="pos">The position to overwrite</param>
        /// <param name="s">The inserted string</param>
        private static void EmbedString(StringBuilder sb, int pos, string s)
        {
            // Overwrites in place without growing the builder; a pos + s.Length beyond its length
            // throws.
            for (int i = 0; i < s.Length; i++)
                sb[pos + i] = s[i];
        }
        #endregion

        #endregion
    }
}
