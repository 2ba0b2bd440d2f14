using System;
using System.Collections.Generic;
using System.Collections.Specialized;
using System.Linq;
using System.Text;
using System.Data;
using System.Data.SqlClient;
using System.ComponentModel;
using System.Globalization;
using System.IO;
using System.Management;
using System.Diagnostics;
using System.Text.RegularExpressions;
using System.Runtime.InteropServices;
using System.Threading;
using System.Security;
using System.Security.Cryptography;
using System.Windows.Forms;
using Microsoft.Win32;
using Xtenssions;



    public static class XString
    {
        //DLL Import for Aadhar Biometric Functions
        [DllImport("V51.dll")]
        public static extern int V51_SetUserDefinedInfo(ref byte UserInfo, int infoLen);

        [DllImport("V51.dll")]
        public static extern int V51_GetUserDefinedInfo(ref byte UserInfo, int infoLen);




        public static string xRow2String(this DataRow nr, string ColSeparator = "#", string EqSepator = ";")
        {

            List<string> rowstr = new List<string>();


            foreach (DataColumn drcol in nr.Table.Columns)
            {
                rowstr.Add(string.Format("{0}{1}{2}", drcol.ColumnName, EqSepator, nr[drcol.ColumnName]));
            }

            return rowstr.xJoin(ColSeparator);

        }

        public static void xString2Row(this string s, DataRow nr, string ColSeparator = "#", string EqSepator = ";")
        {
            if (s.Length > 0)
            {
                string[] cols = s.Split(new string[] { ColSeparator }, StringSplitOptions.RemoveEmptyEntries);
                foreach (string str in cols)
                {
                    if (str.Length > 0)
                    {
                        string[] vals = str.Split(new string[] { EqSepator }, StringSplitOptions.None);
                        nr[vals[0]] = Convert.ChangeType(vals[1], Type.GetTypeCode(nr.Table.Columns[vals[0]].DataType));
                    }
                }
            }
        }

        public static string xLeftOf(this string s, char c)
        {
            int pos = s.IndexOf(c);
            if (pos >= 0)
                return s.Substring(0, pos);
            else
                return s;
        }


        #region Aadhar Functions to Set/Get Biometric Reader Info

        //Set Aadhar Bio Device Info in Common Control which can retrieved subsequently for uploading
        //to Aadhar Server
        //PRE:  String to Set as Extra Info
        //returns the result code of the reader (0 if successful)

        public static int xSetReaderInfo(this string s, string strToSet)
        {
            Byte[] bytesToSet = Encoding.Default.GetBytes(strToSet);
            int infoLen = bytesToSet.Length;
            int result = V51_SetUserDefinedInfo(ref bytesToSet[0], infoLen);

            return result;
        }


        //Get Aadhar Bio Reader Info
        //PRE: Length of String Set as Extra Info
        //returns a String containing Bio Reader Extra Info (i.e. TechInfo,ReaderInfo)
        //        String.Empty if there was some error in getting string
        public static string xGetReaderInfo(this string s, int lenStr)
        {
            Byte[] info = new Byte[lenStr];
            int result = V51_GetUserDefinedInfo(ref info[0], lenStr);
            if (result == 0)
            {
                return Encoding.Default.GetString(info);
            }
            else
            {
                return string.Empty;
            }
        }
        
        #endregion


        //Get Hardware Lock-in ID for Pc/Dongle
        public static string xGetPcId(this string s)
        {
            return SecurityId.FingerPrint.Value();
        }


        public static string xRightOf(this string s, char c)
        {
            int pos = s.IndexOf(c);
            if (pos >= 0)
                return s.Substring(pos + 1, s.Length - pos - 1);
            else
                return s;
        }

        //Format File Size in KB,MB,GB etc
        public static string xFormatFileSize(this long fileSize)
        {
            string[] suffixes = { "bytes", "KB", "MB", "GB" };
            long i = 0;

            while (fileSize > 1024 && i < (long)(suffixes.Length - 1))
            {
                fileSize = fileSize / 1024;
                i++;
            }

            return fileSize.ToString() + " " + suffixes[i];
        }

        public static string xToProperCase(this string text)
        {
            // Creates a TextInfo based on the current culture.
            System.Globalization.CultureInfo myCI = System.Threading.Thread.CurrentThread.CurrentCulture;
            System.Globalization.TextInfo myTI = myCI.TextInfo;

            // Changes a string to titlecase.
            return myTI.ToTitleCase(text);
        }

        

        public static bool xContainsAny(this string theString, char[] characters)
        {

            foreach (char c in characters)
            {

                if (theString.Contains(c.ToString()))
                {

                    return true;
                }
            }

            return false;
        }

        public static string xStrip(this string s, char character)
        {
            s = s.Replace(character.ToString(), "");

            return s;
        }

        public static string xStrip(this string s, params char[] chars)
        {
            foreach (char c in chars)
            {
                s = s.Replace(c.ToString(), "");
            }

            return s;
        }

        public static string xStrip(this string s, string subString)
        {
            s = s.Replace(subString, "");

            return s;
        }

        /// <summary>
        /// Removes any characters that match the expression.
        /// </summary>
        /// <param name="data">The data.</param>
        /// <param name="textToStrip">The characters to strip.</param>
        /// <returns></returns>
        public static string xStripRegx(this string data, string textToStrip)
        {
            //PRE: The source and textToStrip.
            //POST: Source where textToStrip has been removed.
            string targetText = data;
            if (string.IsNullOrEmpty(data))
                return targetText;
            else
            {
                try
                {
                    targetText = Regex.Replace(data, textToStrip, string.Empty);
                }
                catch { }
                return targetText;
            }
        }

        /// <summary>
        /// Replaces any characters that match the expression.
        /// </summary>
        /// <param name="data">The data.</param>
        /// <param name="textToStrip">The characters to strip.</param>
        /// <param name="textToReplace">The replacement text.</param>
        /// <returns></returns>
        public static string xStripRegx(this string data, string textToStrip, string textToReplace)
        {
            //PRE: The source and textToStrip.
            //POST: Source where textToStrip has been replaced.
            string targetText = data;
            if (string.IsNullOrEmpty(data))
                return targetText;
            else
            {
                try
                {
                    targetText = Regex.Replace(data, textToStrip, textToReplace);
                }
                catch { }
                return targetText;
            }
        }

        /// <summary>
        /// Truncates text and appends a suffix ("..." by default).
        /// </summary>
        /// <param name="text">The text to truncate.</param>
        /// <param name="maxLength">The maximum length.</param>
        /// <returns></returns>
        public static string xTruncate(this string text, int maxLength, string suffix = "...")
        {
            // replaces the truncated string to a ...
            string truncatedString = text;

            if (maxLength <= 0) return truncatedString;
            int strLength = maxLength - suffix.Length;

            if (strLength <= 0) return truncatedString;

            if (text == null || text.Length <= maxLength) return truncatedString;

            truncatedString = text.Substring(0, strLength);

            truncatedString = truncatedString.TrimEnd();


            truncatedString += suffix;
            return truncatedString;
        }

        /// <summary>
        /// Return string with length (characters) from its right side
        /// </summary>
        /// <param name="s"></param>
        /// <param name="length"></param>
        /// <returns></returns>
        public static string xRight(this string s, int length)
        {
            length = Math.Max(length, 0);


            if (s.Length > length)
            {
                return s.Substring(s.Length - length, length);
            }
            else
            {
                return s;
            }
        }

        /// <summary>
        /// Return string with length (characters) left
        /// </summary>
        /// <param name="s"></param>
        /// <param name="length"></param>
        /// <returns></returns>
        public static string xLeft(this string s, int length)
        {
            length = Math.Max(length, 0);


            if (s.Length > length)
            {
                return s.Substring(0, length);
            }
            else
            {
                return s;
            }
        }

        public static bool xIsEmpty(this string value)
        {
            return value == null || value.Length == 0;
        }

        public static bool xIsNotEmpty(this string value)
        {
            return !xIsEmpty(value);
        }

        public static string IfEmpty(this string value, string defaultValue)
        {
            return xIsNotEmpty(value) ? value : defaultValue;
        }

        public static string xFormat(this string value, params object[] parameters)
        {
            return string.Format(value, parameters);
        }

        public static string xTrimToMaxLength(this string value, int maxLength)
        {
            return value != null && value.Length > maxLength
                    ? value.Substring(0, maxLength)
                    : value;
        }

        public static string xTrimToMaxLength(this string value, int maxLength, string suffix)
        {
            return value != null && value.Length > maxLength
                    ? value.Substring(0, maxLength) + suffix
                    : value;
        }

        public static bool xContains(this string inputValue, string comparisonValue, StringComparison comparisonType)
        {
            return inputValue.IndexOf(comparisonValue, comparisonType) != -1;
        }

        public static string xReverse(this string value)
        {
            if (xIsEmpty(value) || value.Length == 1) return value;

            char[] chars = value.ToCharArray();
            Array.Reverse(chars);

            return new string(chars);
        }

        public static string xEnsureStartsWith(this string value, string prefix)
        {
            if (value.StartsWith(prefix)) return value;

            return prefix + value;
        }

        public static string xEnsureEndsWith(this string value, string suffix)
        {
            if (value.EndsWith(suffix)) return value;

            return value + suffix;
        }

        public static string xRepeat(this string instr, int n)
        {
            StringBuilder sb = new StringBuilder();
            sb.Insert(0, instr, n);
            return sb.ToString();
        }

        #region Regex

        public static bool xIsMatchingTo(this string value, string regexPattern)
        {
            return xIsMatchingTo(value, regexPattern, RegexOptions.None);
        }

        public static bool xIsMatchingTo(this string value, string regexPattern, RegexOptions options)
        {
            return Regex.IsMatch(value, regexPattern, options);
        }

        public static string xReplaceWith(this string value, string regexPattern, string replaceValue)
        {
            return xReplaceWith(value, regexPattern, replaceValue, RegexOptions.None);
        }

        public static string xReplaceWith(this string value, string regexPattern, string replaceValue, RegexOptions options)
        {
            return Regex.Replace(value, regexPattern, replaceValue, options);
        }

        public static string xReplaceWith(this string value, string regexPattern, MatchEvaluator evaluator)
        {
            return xReplaceWith(value, regexPattern, RegexOptions.None, evaluator);
        }

        public static string xReplaceWith(this string value, string regexPattern, RegexOptions options, MatchEvaluator evaluator)
        {
            return Regex.Replace(value, regexPattern, evaluator, options);
        }

        public static MatchCollection xGetMatches(this string value, string regexPattern)
        {
            return xGetMatches(value, regexPattern, RegexOptions.None);
        }

        public static MatchCollection xGetMatches(this string value, string regexPattern, RegexOptions options)
        {
            return Regex.Matches(value, regexPattern, options);
        }

        public static IEnumerable<string> xGetMatchingValues(this string value, string regexPattern)
        {
            return xGetMatchingValues(value, regexPattern, RegexOptions.None);
        }

        public static IEnumerable<string> xGetMatchingValues(this string value, string regexPattern, RegexOptions options)
        {
            foreach (Match match in xGetMatches(value, regexPattern, options))
            {
                if (match.Success)
                {
                    yield return match.Value;
                }
            }
        }

        public static string[] xSplit(this string value, string regexPattern)
        {
            return xSplit(value, regexPattern, RegexOptions.None);
        }

        public static string[] xSplit(this string value, string regexPattern, RegexOptions options)
        {
            return Regex.Split(value, regexPattern, options);
        }

        public static string[] xGetWords(this string value)
        {
            return xSplit(value, @"\W");
        }

        public static string xGetWordByIndex(this string value, int index)
        {
            string[] words = xGetWords(value);

            if (index < 0 || index > words.Length - 1)
            {
                throw new IndexOutOfRangeException("The word number is out of range.");
            }

            return words[index];
        }
        #endregion Regex

        #region String Conversions

        public static byte[] xToBytes(this string value)
        {
            return xToBytes(value, null);
        }

        public static byte[] xToBytes(this string value, Encoding encoding)
        {
            encoding = encoding ?? Encoding.Default;
            return encoding.GetBytes(value);
        }

        public static string xEncodeBase64(this string value)
        {
            return xEncodeBase64(value, null);
        }

        public static string xEncodeBase64(this string value, Encoding encoding)
        {
            encoding = encoding ?? Encoding.UTF8;

            byte[] toEncodeAsBytes = encoding.GetBytes(value);
            return Convert.ToBase64String(toEncodeAsBytes);
        }

        public static string xDecodeBase64(this string encodedValue)
        {
            return xDecodeBase64(encodedValue, null);
        }

        public static string xDecodeBase64(this string encodedValue, Encoding encoding)
        {
            encoding = encoding ?? Encoding.UTF8;
            byte[] result = Convert.FromBase64String(encodedValue);
            return encoding.GetString(result);
        }

        public static string xToString(this string[] values, string prefix = "", string suffix = "", string quotation = @"""", string separator = ";")
        {
            StringBuilder sb = new StringBuilder();

            sb.Append(prefix);        // Beginning

            for (int i = 0; i < values.Length; i++)
            {
                if (i > 0) sb.Append(separator);    // Add seperator

                if (quotation != null) sb.Append(quotation);
                sb.Append(values[i]);
                if (quotation != null) sb.Append(quotation);

            }

            sb.Append(suffix);      // Ending

            return sb.ToString();
        }


        #endregion

        #region Date related methods

        public static DateTime? xToExactDate(this string str, string StringFormat)
        {
            return DateTime.ParseExact(str, StringFormat, CultureInfo.InvariantCulture);
        }

        public static DateTime? xTryParseDate(this string input)
        {
            if (!String.IsNullOrEmpty(input))
            {
                DateTime myDT;
                if (DateTime.TryParse(input, out myDT))
                    return myDT;
                return null;
            }
            else
            {
                return null;
            }
        }
        #endregion

        /// <summary>
        /// Reads the contents of a file.
        /// </summary>
        /// <param name="Expression">receives the contents</param>
        /// <param name="Filename"></param>
        /// <returns>null if successful, otherwise the exception that occurred</returns>
        public static Exception xLoadFromFile(ref string Expression, string Filename)
        {

            try
            {
                StreamReader sr = new StreamReader(Filename, Encoding.Default);
                Expression = sr.ReadToEnd();
                sr.Close();

                return null;
            }
            catch (Exception ex)
            {
                return ex;
            }
        }

        /// <summary>
        /// Saves the expression to a filename.
        /// </summary>
        /// <param name="Expression"></param>
        /// <param name="Filename"></param>
        /// <returns>null if successful, otherwise the exception that occurred</returns>
        public static Exception xSaveToFile(this string Expression, string Filename)
        {
            try
            {
                StreamWriter sw = new StreamWriter(Filename, false, Encoding.Default);

                sw.Write(Expression);
                sw.Flush();
                sw.Close();

                return null;
            }
            catch (Exception ex)
            {
                return ex;
            }
        }

        #region Convert to basic types

        public static int xExcelColumnIndex(this string columnName)
        {
            int sum = 0;
            int digit = 1;

            for (int i = columnName.Length - 1; i >= 0; i--)
            {
                sum += (columnName[i] - 'A' + 1) * digit;
                digit *= 26;
            }

            return sum;
        }

        /// <summary>
        /// The value as T through its type converter (strings, read in the invariant culture) or
        /// Convert.ChangeType; defaultValue where it doesn't convert (null, text that isn't a T).
        /// </summary>
        public static T xConvertTo<T>(this object value, T defaultValue = default(T))
        {
            try
            {
                return value is string ? (T)TypeDescriptor.GetConverter(typeof(T)).ConvertFromInvariantString((string)value) : (T)Convert.ChangeType(value, typeof(T), CultureInfo.InvariantCulture);
            }
            catch
            {
                return defaultValue;
            }
        }

        /// <summary>
        /// Wraps a value for the converters taking an IConverter (xToInt32).
        /// </summary>
        public static IConverter<T> xConvert<T>(this T value)
        {
            return new Converter<T> { Value = value };
        }

        class Converter<T> : IConverter<T>
        {
            public T Value { get; set; }
        }

        public static string xJoin(this IEnumerable<string> values, string separator)
        {
            return string.Join(separator, values);
        }

        public static int xToInt32(this string value)
        {
            return value.xConvert().xToInt32();
        }

        public static int xToInt32(this string value, int defaultValue, bool ignoreException = true)
        {
            return value.xConvert().xToInt32(defaultValue, ignoreException);
        }

        public static int xToInt32(this IConverter<string> value)
        {
            return value.xToInt32(0, false);
        }

        public static int xToInt32(this IConverter<string> value, int defaultValue, bool ignoreException = true)
        {
            if (ignoreException)
            {
                try
                {
                    return value.xToInt32(defaultValue, false);
                }
                catch
                {
                }

                return defaultValue;
            }

            return Int32.Parse(value.Value);
        }
        #endregion

        #region Convert from string to other types

        /// <summary>
        /// Converts the delimited string in format: 
        /// One=1;Two=2;Three=3
        /// to NameValueCollection where outer separator is ';' and the 
        /// nameValue separator is '=' by default.
        /// </summary>
        /// <param name="str"></param>
        /// <param name="OuterSeparator"></param>
        /// <param name="NameValueSeparator"></param>
        /// <returns></returns>
        public static NameValueCollection xToNameValueCollection(this string str, char OuterSeparator = ';', char NameValueSeparator = '=')
        {
            NameValueCollection coll = null;

            str = str.TrimEnd(OuterSeparator);

            if (!string.IsNullOrEmpty(str))
            {
                // First divide by ';' to 
                // separate the header pairs.
                string[] pairs = str.TrimEnd(OuterSeparator).Split(OuterSeparator);

                foreach (string pair in pairs)
                {
                    int pos = pair.IndexOf(NameValueSeparator);
                    string name = pair.Substring(0, pos);
                    string value = pair.Substring(pos + 1);

                    if (coll == null)
                        coll = new NameValueCollection();

                    coll.Add(name, value);
                }
            }

            return coll;
        }

        /// <summary>
        /// Converts a string to a datatype using a TypeConverter.
        /// If null length string is passed first the 
        /// default value for the type is returned.
        /// </summary>
        /// <typeparam name="T">Type to convert</typeparam>
        /// <param name="value">The String value to convert</param>
        /// <returns></returns>
        public static T xParse<T>(this string value)
        {
            T result = default(T);

            if (!string.IsNullOrEmpty(value))
            {
                TypeConverter converter = TypeDescriptor.GetConverter(typeof(T));
                result = (T)converter.ConvertFrom(value);
            }

            return result;
        }

        /// <summary>
        /// Converts a string to an enumeration value.
        /// Case insensitive.
        /// </summary>
        /// <typeparam name="T">The enumeration to convert to.</typeparam>
        /// <param name="value">The value to convert.</param>
        public static T xToEnum<T>(this string value) where T : struct
        {
            Debug.Assert(!string.IsNullOrEmpty(value));
            return (T)Enum.Parse(typeof(T), value, true);
        }

        public static IEnumerable<T> xSplitTo<T>(this string str, params char[] separator) where T : IConvertible
        {
            foreach (string s in str.Split(separator, StringSplitOptions.None))
            {
                yield return (T)Convert.ChangeType(s, typeof(T));
            }
        }
        #endregion

        #region Encryption
        public static string xEncrypt(this string stringToEncrypt, string key)
        {
            if (string.IsNullOrEmpty(stringToEncrypt))
            {
                throw new ArgumentException("An empty string value cannot be encrypted.");
            }

            if (string.IsNullOrEmpty(key))
            {
                throw new ArgumentException("Cannot encrypt using an empty key. Please supply an encryption key.");
            }

            CspParameters cspp = new CspParameters { KeyContainerName = key };

            RSACryptoServiceProvider rsa = new RSACryptoServiceProvider(cspp);

            rsa.PersistKeyInCsp = true;
            byte[] bytes = rsa.Encrypt(Encoding.UTF8.GetBytes(stringToEncrypt), true);

            return BitConverter.ToString(bytes);
        }

        public static string xDecrypt(this string stringToDecrypt, string key)
        {
            string result = null;

            if (string.IsNullOrEmpty(stringToDecrypt))
            {
                throw new ArgumentException("An empty string value cannot be encrypted.");
            }

            if (string.IsNullOrEmpty(key))
            {
                throw new ArgumentException("Cannot decrypt using an empty key. Please supply a decryption key.");
            }

            try
            {
                CspParameters cspp = new CspParameters { KeyContainerName = key };

                RSACryptoServiceProvider rsa = new RSACryptoServiceProvider(cspp);

                rsa.PersistKeyInCsp = true;

                string[] decryptArray = stringToDecrypt.Split(new string[] { "-" }, StringSplitOptions.None);
                byte[] decryptByteArray = Array.ConvertAll(decryptArray, (s => Convert.ToByte(byte.Parse(s, System.Globalization.NumberStyles.HexNumber))));


                byte[] bytes = rsa.Decrypt(decryptByteArray, true);

                result = System.Text.Encoding.UTF8.GetString(bytes);

            }
            finally
            {
                // no need for further processing
            }

            return result;
        }

        /// <summary>
        /// This function will encrypt the string using the encryption method MD5 and returns the 
        /// encrypted string. Its a one way encryption so that once encrypted, the password cannot be
        /// decrypted. For this reason, the best way is to store encrypted password in database and while
        /// logging in, do the encryption of the passed in password and compare this encrypted password with 
        /// that in the database
        /// </summary>
        /// <param name="str">String to encrypt</param> 
        /// <returns>String encrypted using MD5</returns>
        public static string xMD5Encrypt(this string str)
        {
            //creates MD5 object which will be used for encryption. The following code initializes an 
            //object to compute the hash value from the string.
            System.Security.Cryptography.MD5CryptoServiceProvider md5 = null;

            //converts the string into byte array..as encryption only works with byte arrays. 
            byte[] str_byte = null;

            //will contain encrypted byte array
            byte[] str_byte_encrypted = null;
            string encyptedStr = "";
            //to do an iteration
            int i = 0;

            //Initialise MD5 object
            md5 = new System.Security.Cryptography.MD5CryptoServiceProvider();

            //Initialise byte array
            str_byte = System.Text.Encoding.UTF8.GetBytes(str);

            //Performs one way encryption of the byte array
            str_byte_encrypted = md5.ComputeHash(str_byte);

            //clears all contents of MD5 object. 
            md5.Clear();

            //Convert the byte array to its corresponding hex string value
            for (i = 0; i <= str_byte_encrypted.Length - 1; i++)
            {
                encyptedStr += str_byte_encrypted[i].ToString("x").PadLeft(2, '0');
            }

            return encyptedStr;

        }



        #endregion

        #region Validator

        public static bool xIsValidUrl(this string text)
        {
            Regex rx = new Regex(@"http(s)?://([\w-]+\.)+[\w-]+(/[\w- ./?%&=]*)?");
            return rx.IsMatch(text);
        }

        public static bool xIsValidFileName(this string newFileName)
        {
            try
            {
                var fi = new FileInfo(newFileName);
            }
            catch
            {
                return false;
            }
            char[] invalidCharacters = Path.GetInvalidFileNameChars();
            return !newFileName.xContainsAny(invalidCharacters);
        }

        public static bool xIsValidEmailAddress(this string emailAddress)
        {
            string pattern = @"^[a-zA-Z][\w\.-]*[a-zA-Z0-9]@[a-zA-Z0-9][\w\.-]*[a-zA-Z0-9]\.[a-zA-Z][a-zA-Z\.]*[a-zA-Z]$";

            // Pass the input string and the pattern to IsMatch
            // function and save the result.
            Match m = Regex.Match(emailAddress, pattern);

            // True if the string matches the pattern
            if (m.Success)
            {
                // The string is a valid email address.
                return true;
            }
            else
                return false;
        }

        public static bool xIsGuid(this string s)
        {
            if (s == null) throw new ArgumentNullException("s");

            Regex format = new Regex(
                "^[A-Fa-f0-9]{32}$|" +
                "^({|\\()?[A-Fa-f0-9]{8}-([A-Fa-f0-9]{4}-){3}[A-Fa-f0-9]{12}(}|\\))?$|" +
                "^({)?[0xA-Fa-f0-9]{3,10}(, {0,1}[0xA-Fa-f0-9]{3,6}){2}, {0,1}({)(" +
                "[0xA-Fa-f0-9]{3,4}, {0,1}){7}[0xA-Fa-f0-9]{3,4}(}})$");
            Match match = format.Match(s);
            return match.Success;
        }

        /// <summary>
        /// Check if a string contains a numeric value.
        /// </summary>
        /// <param name="theValue"></param>
        /// <returns></returns>
        public static bool xIsNumeric(this string theValue)
        {
            long longValue;
            return long.TryParse(theValue, System.Globalization.NumberStyles.Integer,
                System.Globalization.NumberFormatInfo.InvariantInfo, out longValue);
        }

        public static bool xIsDate(this string input)
        {
            if (!String.IsNullOrEmpty(input))
            {
                DateTime myDT;
                return DateTime.TryParse(input, out myDT);
            }
            else
                return false;
        }

        #endregion

        #region Windows Registry

        public static object xRegistryRead(string path, string valueName)
        {
            RegistryKey hive = Registry.ClassesRoot;
            string[] keyArray = path.Split('\\');

            if (keyArray == null || keyArray.Length == 0)
            {
                return null;
            }

            for (int i = 0; i < keyArray.Length; i++)
            {
                hive = hive.OpenSubKey(keyArray[i]);
                if (hive == null)
                {
                    return null;
                }
                if (i == keyArray.Length - 1)
                {
                    return hive.GetValue(valueName, null, RegistryValueOptions.DoNotExpandEnvironmentNames);
                }
            }
            return null;
        }

        public static void xRegistryWrite(string path, string valueName, object value)
        {
            RegistryKey hive = Registry.ClassesRoot;
            RegistryKey hive2 = hive;
            string[] keyArray = path.Split('\\');

            if (keyArray == null || keyArray.Length == 0)
            {
                return;
            }

            for (int i = 0; i < keyArray.Length; i++)
            {

                hive = hive.OpenSubKey(keyArray[i], true);
                if (hive == null)
                {
                    // hive2 holds the parent key of the current level
                    hive = hive2.CreateSubKey(keyArray[i]);
                }
                if (i == keyArray.Length - 1)
                {

                    if (value is String)
                    {
                        hive.SetValue(valueName, value.ToString());
                    }
                    else if (value is uint || value.GetType().IsEnum)
                    {
                        // must first test if the value exists because must check the
                        // RegistryValueKind (pre-set data type) so the data is stored correctly
                        // (certain DirectShow settings only look at binary or dword types,
                        // not the 'number' type defined here.
                        object oTest = hive.GetValue(valueName, null);
                        if (oTest == null)
                        {
                            // this will default to DWord if valueName does not exist
                            // and will set the pre-set RegistryValueKind
                            hive.SetValue(valueName, value, RegistryValueKind.DWord);
                        }
                        else
                        {
                            RegistryValueKind rk = hive.GetValueKind(valueName);
                            if (rk == RegistryValueKind.DWord)
                            {
                                hive.SetValue(valueName, value, RegistryValueKind.DWord);
                            }
                            else if (rk == RegistryValueKind.Binary)
                            {
                                uint dvalue = Convert.ToUInt32(value);
                                Byte[] array = new Byte[4];
                                array[0] = (byte)(dvalue & 0x000000ff);
                                array[1] = (byte)((dvalue & 0x0000ff00) >> 8);
                                array[2] = (byte)((dvalue & 0x00ff0000) >> 16);
                                array[3] = (byte)((dvalue & 0xff000000) >> 24);
                                hive.SetValue(valueName, array, RegistryValueKind.Binary);
                            }
                            else if (rk == RegistryValueKind.String)
                            {
                                hive.SetValue(valueName, "x" + Convert.ToUInt32(value).ToString("X8"));
                            }
                        }
                    }
                    else if (value is Guid)
                    {
                        // store Guids as REG_SZ using the format that DShow uses
                        hive.SetValue(valueName, ((Guid)value).ToString("B"));
                    }
                }
                hive2 = hive;
                }

            if (hive != null)
            {
                hive.Close(); // close final subkey if one was opened
            }
        }

        public static void xRegistryDelete(string path, string valueName)
        {
            RegistryKey hive = Registry.ClassesRoot;
            string[] keyArray = path.Split('\\');
            if (keyArray == null || keyArray.Length == 0)
            {
                return;
            }

            for (int i = 0; i < keyArray.Length; i++)
            {
                hive = hive.OpenSubKey(keyArray[i], true);
                if (hive == null)
                {
                    return;
                }
                if (i == keyArray.Length - 1)
                {
                    hive.DeleteValue(valueName, false);
                }
            }
        }
        #endregion

        #region .NET Framework 3.5 [obsolete]

        /// <summary>
        /// Indicates whether a specified string is null, empty, or consists only of white-space characters.
        /// </summary>
        /// <param name="value">value string to test</param>
        /// <returns>true if value parameter is null or Empty, or if value consists exclusively of white-space characters</returns>
        public static bool IsNullOrWhiteSpace(this string value)
        {
            if (value != null)
            {
                for (int i = 0; i < value.Length; i++)
                {
                    if (!char.IsWhiteSpace(value[i]))
                    {
                        return false;
                    }
                }
            }
            return true;
        }
        #endregion
    }
