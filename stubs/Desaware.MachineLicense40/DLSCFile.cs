// Stand-in for Desaware MachineLicense 4.0's DLSCFile, the reader of a signed licence file. This stand-in
// knows no licence file format, so no file is ever read successfully and no server data is returned.
namespace Desaware.MachineLicense40
{
    public class DLSCFile
    {
        private readonly string _path;

        public DLSCFile(string path)
        {
            _path = path;
        }

        /// <summary>False: this stand-in reads no licence file.</summary>
        public bool SuccessfulRead
        {
            get { return false; }
        }

        /// <summary>Server data stored in the licence file; empty.</summary>
        public string ServerData
        {
            get { return string.Empty; }
        }
    }
}
