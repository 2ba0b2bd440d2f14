/*
 * Extension helpers for reflecting over types: testing whether a type derives from or implements
 * T, finding the nearest type in a target's base chain that a type can be assigned to, and
 * creating instances through Activator. xIsDerived hands interface checks to xIsImplemented, and
 * the non-generic xCreateInstance forwards to the generic one.
 */
using System;

namespace Xtenssions {
    public static class XType { 

        
        public static bool xIsDerived<T>(this Type type) {
            Type baseType = typeof(T);
            // Identical full names count as a match, so a type is treated as derived from itself.
            if (baseType.FullName == type.FullName) {
                return true;
            }
            if (type.IsClass) {
                return baseType.IsClass ? type.IsSubclassOf(baseType) : baseType.IsInterface ? xIsImplemented( type, baseType ) : false; 
            }
            else  if (type.IsInterface && baseType.IsInterface) {                
                return xIsImplemented(type, baseType);
            }
            return false;
        }
        public static bool xIsImplemented(Type type, Type baseType) {
            Type[] list = type.GetInterfaces();
            foreach ( Type other in list) {
                // Matching is by simple Name only, so namespace and generic arguments are not
                // compared.
                if ( baseType.Name.Equals( other.Name) ) {
                    return true;
                }
            }
            return false;
        }

        public static Type xFindCommonAncestor(this Type type, Type targetType) {
            if (targetType.IsAssignableFrom(type)) 
                return targetType;  
            // The walk climbs targetType's base chain, stopping at null or a primitive. For
            // example, with type ArgumentNullException and targetType InvalidOperationException,
            // the first base, SystemException, is assignable and is returned.
            for (Type baseType = targetType.BaseType; baseType != null && !baseType.IsPrimitive; baseType = baseType.BaseType) {
                if (baseType.IsAssignableFrom(type ))
                    return baseType;
            }
            return null;
        }

        public static object xCreateInstance(this Type type, params object[] constructorParameters) {
            return xCreateInstance<object>(type, constructorParameters);
        }
        public static T xCreateInstance<T>(this Type type, params object[] constructorParameters) {
            Object result = Activator.CreateInstance(type, constructorParameters );
            return (T) result;
        }
    }
}
