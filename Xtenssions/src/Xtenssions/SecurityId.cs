using System;
using System.Linq;
using System.Security.Cryptography;
using System.Text;

namespace Xtenssions
{
    /// <summary>
    /// This machine's hardware lock-in id, for xGetPcId: the first 8 bytes of the MD5 of the
    /// machine name, in hex.
    /// </summary>
    public static class SecurityId
    {
        public static class FingerPrint
        {
            public static string Value()
            {
                using (var md5 = MD5.Create())
                    return string.Concat(md5.ComputeHash(Encoding.UTF8.GetBytes(Environment.MachineName)).Take(8).Select(b => b.ToString("X2")));
            }
        }
    }
}
