// Stand-in for DRADEVIO.bt.Library.UserAuth.BiometricLibrary (biometric matching library): the
// matching interface and a matcher that keeps the stored templates and matches a template
// against them.
using System.Collections.Generic;

namespace DRADEVIO.bt.Library.UserAuth.BiometricLibrary
{
    public interface IBiometricMatching
    {
        bool AddStoredTemplate(string storedTemplate);
        bool Verify(string matchingTemplate);
    }

    /// <summary>Templates are hex text; a template matches when a stored one holds the same bytes.</summary>
    public class CBiometricMatching : IBiometricMatching
    {
        private readonly List<string> myStored = new List<string>();

        /// <summary>Keeps the template when it is well-formed hex text; false otherwise.</summary>
        public bool AddStoredTemplate(string storedTemplate)
        {
            if (string.IsNullOrEmpty(storedTemplate)) return false;
            string t = storedTemplate.Trim();
            if (t.Length == 0 || t.Length % 2 != 0) return false;
            foreach (char c in t)
            {
                if (!System.Uri.IsHexDigit(c)) return false;
            }
            myStored.Add(storedTemplate.Trim().ToUpperInvariant());
            return true;
        }

        public bool Verify(string matchingTemplate)
        {
            if (string.IsNullOrEmpty(matchingTemplate)) return false;
            return myStored.Contains(matchingTemplate.Trim().ToUpperInvariant());
        }
    }
}
