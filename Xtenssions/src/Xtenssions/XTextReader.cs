/*
 * Adds TextReader extensions that read lines lazily, either as an enumerable sequence or by
 * passing each line to a callback.
 */
using System;
using System.Collections.Generic;
using System.IO;

namespace Xtenssions {
    public static class XTextReader {
        public static IEnumerable<string> xIterateLines(this TextReader reader) {
            string line;
            // ReadLine returns null at end of input, which ends the loop.
            while ((line = reader.ReadLine()) != null) {
                yield return line;
            }
        }
        public static void xIterateLines(this TextReader reader, Action<string> action) {
            foreach (string line in xIterateLines(reader)) {
                action(line);
            }
        }
    }
}
