/*
 * Declares a generic contract exposing one read-only Value of type T.
 */
namespace Xtenssions {
    public interface IConverter<T> {
        T Value { get; }
    }
}
