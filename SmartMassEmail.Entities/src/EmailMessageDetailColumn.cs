/*
 * Maps each EmailMessageDetail column to its name, CLR type, DbType, flags and optional length.
 * EmailMessageDetailComparer passes a member's ToString text to EntityPropertyComparer, so member
 * names must stay equal to the entity's property names.
 */
using System;
using System.Data;
namespace SmartMassEmail.Entities{
    /// <summary>
    /// This enumeration defines the column mapping for the EmailMessageDetail entity.
    /// </summary>
    [Serializable]
    public enum EmailMessageDetailColumn{
        [ColumnEnum("ID", typeof(System.Guid), System.Data.DbType.Guid, true, false, false)]
        [EnumTextValue("ID")]
        ID,
        [ColumnEnum("ChangeStamp", typeof(System.DateTime), System.Data.DbType.DateTime, false, false, false)]
        [EnumTextValue("ChangeStamp")]
        ChangeStamp,
        /// <summary>
        /// IsBinary is mapped as Int32, not Boolean.
        /// </summary>
        [ColumnEnum("IsBinary", typeof(System.Int32), System.Data.DbType.Int32, false, false, false)]
        [EnumTextValue("IsBinary")]
        IsBinary,
        [ColumnEnum("Name", typeof(System.String), System.Data.DbType.AnsiString, false, false, false, 250)]
        [EnumTextValue("Name")]
        Name,
        /// <summary>
        /// BinaryData and StringData give no length argument, unlike Name, which is capped at 250.
        /// </summary>
        [ColumnEnum("BinaryData", typeof(System.Byte[]), System.Data.DbType.Binary, false, false, false)]
        [EnumTextValue("BinaryData")]
        BinaryData,
        [ColumnEnum("StringData", typeof(System.String), System.Data.DbType.AnsiString, false, false, false)]
        [EnumTextValue("StringData")]
        StringData,
        [ColumnEnum("EmailMessageID", typeof(System.Guid), System.Data.DbType.Guid, false, false, false)]
        [EnumTextValue("EmailMessageID")]
        EmailMessageID
    }
}
