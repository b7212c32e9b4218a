/*
 * Maps each column of the EmailMessage entity to a column name, a CLR type, an ADO.NET DbType,
 * three flags and, for bounded strings, a maximum length, all through the ColumnEnum attribute.
 * Each member's name matches its column name and its EnumTextValue, so a member's ToString text
 * gives the column name.
 */
using System;
using System.Data;
namespace SmartMassEmail.Entities{
    /// <summary>
    /// This enumeration defines the column mapping for the EmailMessage entity.
    /// </summary>
    [Serializable]
    public enum EmailMessageColumn{
        /// <summary>
        /// ID is the only member here whose first flag is true; every other member passes false for
        /// all three flags.
        /// </summary>
        [ColumnEnum("ID", typeof(System.Guid), System.Data.DbType.Guid, true, false, false)]
        [EnumTextValue("ID")]
        ID,
        /// <summary>
        /// Declaration order sets the underlying values (ID is 0, ChangeStamp 1 and so on), so
        /// inserting or reordering members shifts every later value.
        /// </summary>
        [ColumnEnum("ChangeStamp", typeof(System.DateTime), System.Data.DbType.DateTime, false, false, false)]
        [EnumTextValue("ChangeStamp")]
        ChangeStamp,
        [ColumnEnum("Priority", typeof(System.Int32), System.Data.DbType.Int32, false, false, false)]
        [EnumTextValue("Priority")]
        Priority,
        [ColumnEnum("Status", typeof(System.Int32), System.Data.DbType.Int32, false, false, false)]
        [EnumTextValue("Status")]
        Status,
        [ColumnEnum("NumberOfRetry", typeof(System.Int32), System.Data.DbType.Int32, false, false, false)]
        [EnumTextValue("NumberOfRetry")]
        NumberOfRetry,
        [ColumnEnum("RetryTime", typeof(System.DateTime), System.Data.DbType.DateTime, false, false, false)]
        [EnumTextValue("RetryTime")]
        RetryTime,
        [ColumnEnum("MaximumRetry", typeof(System.Int32), System.Data.DbType.Int32, false, false, false)]
        [EnumTextValue("MaximumRetry")]
        MaximumRetry,
        [ColumnEnum("ExpiryDatetime", typeof(System.DateTime), System.Data.DbType.DateTime, false, false, false)]
        [EnumTextValue("ExpiryDatetime")]
        ExpiryDatetime,
        [ColumnEnum("ArrivedDateTime", typeof(System.DateTime), System.Data.DbType.DateTime, false, false, false)]
        [EnumTextValue("ArrivedDateTime")]
        ArrivedDateTime,
        /// <summary>
        /// AnsiString maps to non-Unicode text, and the trailing 1000 caps this column, like the
        /// other address and subject columns, at 1000 characters.
        /// </summary>
        [ColumnEnum("SenderInfo", typeof(System.String), System.Data.DbType.AnsiString, false, false, false, 1000)]
        [EnumTextValue("SenderInfo")]
        SenderInfo,
        [ColumnEnum("EmailTo", typeof(System.String), System.Data.DbType.AnsiString, false, false, false, 1000)]
        [EnumTextValue("EmailTo")]
        EmailTo,
        [ColumnEnum("EmailFrom", typeof(System.String), System.Data.DbType.AnsiString, false, false, false, 1000)]
        [EnumTextValue("EmailFrom")]
        EmailFrom,
        [ColumnEnum("EmailSubject", typeof(System.String), System.Data.DbType.AnsiString, false, false, false, 1000)]
        [EnumTextValue("EmailSubject")]
        EmailSubject,
        /// <summary>
        /// EmailBody is the only string column here with no length argument, so no size limit is
        /// given for it.
        /// </summary>
        [ColumnEnum("EmailBody", typeof(System.String), System.Data.DbType.AnsiString, false, false, false)]
        [EnumTextValue("EmailBody")]
        EmailBody,
        [ColumnEnum("EmailCC", typeof(System.String), System.Data.DbType.AnsiString, false, false, false, 1000)]
        [EnumTextValue("EmailCC")]
        EmailCC,
        [ColumnEnum("EmailBCC", typeof(System.String), System.Data.DbType.AnsiString, false, false, false, 1000)]
        [EnumTextValue("EmailBCC")]
        EmailBCC,
        /// <summary>
        /// IsHtml is the one Boolean column, mapped to DbType.Boolean.
        /// </summary>
        [ColumnEnum("IsHtml", typeof(System.Boolean), System.Data.DbType.Boolean, false, false, false)]
        [EnumTextValue("IsHtml")]
        IsHtml
    }
}
