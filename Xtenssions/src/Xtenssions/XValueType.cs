/*
 * Treats a struct equal to its default value as empty, and maps such values to null when
 * converting to Nullable.
 */
using System;

namespace Xtenssions {
    public static class XValueType {
       
        public static bool xIsEmpty<T>(this T value) where T:struct {
            return value.Equals(default(T));
        }
        public static bool xIsNotEmpty<T>(this T value) where T : struct {
            return !XValueType.xIsEmpty(value);
        }
        public static T? xToNullable<T>(this T value) where T : struct {
            // For example, an int 0 becomes null while 5 stays 5.
            return XValueType.xIsEmpty<T>(value) ? new T?() :  new T?( value );
        }
        
    }

}
