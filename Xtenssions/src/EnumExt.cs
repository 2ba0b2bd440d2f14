/*
 * Tests whether every bit set in one enum value is also set in another. A null variable,
 * mismatched types and any other exception all yield false.
 */
using System;

public static class EnumExt
{
    public static bool HasFlag(this Enum variable, Enum value)
    {
        try
        {
            if (variable == null)
                return false;

            if(value == null)
                throw new ArgumentNullException("value");

            // check if from the same type.
            if (variable.GetType() != value.GetType())
                throw new ArgumentException(string.Format(
                    "Enumeration type mismatch.  The flag is of type '{0}', was expecting '{1}'.",
                    value.GetType(), variable.GetType()));

            ulong num = Convert.ToUInt64(value);
            // Example: a variable of 0b0111 and a value of 0b0101 give 0b0101 == num, so the
            // result is true. A value of 0 always matches.
            return ((Convert.ToUInt64(variable) & num) == num);

        }
        catch (Exception)
        {
            return false;
        }
    }
}
