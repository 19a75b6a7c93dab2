/*
 * Builds the tab-separated header line of an exported package file: version, product name, an
 * integrate marker, character code, export date and an HDD flag, in that order.
 */
using System;
using System.Text;

namespace DRADEVIO.bt.psa.v3.Library.Sdk2Com.Utility.PackageData
{
    public class FileHeader
    {
        public string Version = "@Ver030";
        public string ProductName = "Generic 45C-2";
        public string IsIntegrate = "Integrate";
        public string CharacterCode = "UTF-8";
        public string ExportDate = "";
        public string Hdd = "true";
        public FileHeader(string OapMajor, string OapMinor, 
            string inProductName, string IsHdd) 
        {
            // Uses today's local date: month 3 and day 5 give the year followed by /03/05.
            ExportDate = String.Format("{0:0000}/{1:00}/{2:00}",
                DateTime.Today.Year, DateTime.Today.Month, DateTime.Today.Day);
            // OapMajor 3 and OapMinor 0 give @Ver030; the parts are not padded, so 3 and 10 give
            // @Ver0310.
            Version = String.Format("@Ver0{0}{1}", OapMajor, OapMinor);
            ProductName= inProductName;
            if(!String.IsNullOrEmpty(IsHdd))
            {
                // Lower-cased, so True and TRUE both become true; null or empty falls back to
                // true.
                this.Hdd = IsHdd.ToLower();
            }
            else
            {
                Hdd = "true";
            }
        }

        public string GetLine()
        {
            StringBuilder buf = new StringBuilder();
            buf.Append(this.Version + "\t");
            buf.Append(this.ProductName + "\t");
            buf.Append(this.IsIntegrate + "\t");
            buf.Append(this.CharacterCode + "\t");
            buf.Append(this.ExportDate + "\t");
            buf.Append(this.Hdd);
            return buf.ToString();
        }
    }
    
}
