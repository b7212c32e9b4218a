using System;
namespace SmartMassEmail.Entities{
    /// <summary>
    /// Provides data for events that get raised on the EmailMessageDetailCollection.
    /// <para>EventArgs{EmailMessageDetailEventArgs} class</para>
    /// </summary> 
    public class EmailMessageDetailEventArgs : EventArgs{
        #region private fields
        /// <summary>
        /// Fixed at construction with no setter, so a handler cannot change which column the event
        /// reports.
        /// </summary>
        EmailMessageDetailColumn column;
        #endregion
        #region constructors
        /// <summary>
        /// Parameterized constructor: creates a new instance of the EmailMessageDetailEventArgs containing the column being changed.
        /// </summary>
        /// <param name="column">The column being changed.</param>
        public EmailMessageDetailEventArgs(EmailMessageDetailColumn column){
            this.column = column;
        }
        #endregion
        #region public properties
        /// <summary>
        /// Returns the column being changed.
        /// </summary>
        /// <value>
        /// The column being changed.
        /// </value>
        public EmailMessageDetailColumn Column{
            get { return column; }
        }
        #endregion
    }
}
