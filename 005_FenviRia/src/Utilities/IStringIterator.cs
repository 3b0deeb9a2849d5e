namespace FenviRia.Utilities
{
    /// <summary>
    /// Read-only indexed access to a sequence of characters.
    /// </summary>
    internal interface IStringIterator
    {
        char this[int index] { get; }
        int Length { get; }
    }
}
