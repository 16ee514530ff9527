/*
 * Internal contract whose Validate reports whether an instance of T passes.
 */
namespace OmgeoAdapter
{
    interface IValidator<T>
    {
        bool Validate(T t);
    }
}
