namespace FenviRia.TurboDB
{
    /// <summary>
    /// Column and parameter types. The T-prefixed names and Bit, Timestamp and
    /// FullSequentialArray are further names the program's code uses for the same types.
    /// </summary>
    public enum TurboDBType
    {
        Unknown = 0,
        String = 1,
        SmallInt = 2,
        Integer = 3,
        Float = 4,
        Byte = 5,
        Boolean = 6,
        Date = 7,
        Time = 8,
        DateTime = 9,
        Memo = 10,
        WideMemo = 11,
        Blob = 12,
        AutoInc = 13,
        Enum = 14,
        Link = 15,
        Relation = 16,
        Guid = 17,
        LargeInt = 18,
        WideString = 19,

        TString = String,
        TInt32 = Integer,
        TSmallInt = SmallInt,
        TDouble = Float,
        TBoolean = Boolean,
        TDateTime = DateTime,
        TBinary = Blob,
        Bit = SmallInt,
        Timestamp = DateTime,
        FullSequentialArray = Blob
    }

    /// <summary>
    /// Whether a database is one file holding all its tables or a folder of table files.
    /// </summary>
    public enum TurboDBDatabaseType
    {
        Unknown = 0,
        SingleFile = 1,
        Directory = 2
    }

    /// <summary>
    /// Fast leaves writing to the operating system; Secure writes each change to disk at once.
    /// </summary>
    public enum TurboDBFlushMode
    {
        Fast = 0,
        Secure = 1
    }

    /// <summary>
    /// Kind of an index as the engine reports it; a result below Unique marks an index that
    /// allows duplicates.
    /// </summary>
    public enum TurboDBIndexType
    {
        NonUnique = 0,
        Unique = 1,
        Autoinc = 2
    }

    /// <summary>
    /// What happened in a record set.
    /// </summary>
    public enum TurboDBRecordAction
    {
        Insert,
        Update,
        Delete,
        Refresh
    }

    public delegate void TurboDBRowsCopiedEventHandler(object sender, TurboDBRowsCopiedEventArgs e);
}
