using System;
using System.Collections.Generic;
namespace SmartMassEmail.Entities{
    /// <summary>
    /// This class is an implemenation of the <see cref="IComparer{T}"/> for EmailMessageDetail objects.
    /// </summary>    
    public class EmailMessageDetailComparer : IComparer<EmailMessageDetail>{
        #region fields
        /// <summary>
        /// Stays at the first enum member, ID, when the parameterless constructor is used.
        /// </summary>
        EmailMessageDetailColumn whichComparison;
        #endregion
        #region constructors
        /// <summary>
        /// The Default Constructor for EmailMessageDetailComparer.
        /// </summary>
        public EmailMessageDetailComparer() : base(){}

        /// <summary>
        /// Constructs a new instance of the EmailMessageDetailComparer and sets the ComparerColumn to 
        /// the supplied value.
        /// </summary>
        /// <param name="column">The <see cref="EmailMessageDetailColumn"/> that will be used when comparing objects.</param>
        public EmailMessageDetailComparer(EmailMessageDetailColumn column){whichComparison = column;}
        #endregion
        #region methods
        /// <summary>
        /// Compares two EmailMessageDetail objects for equality based on the provided EmailMessageDetailColumn.
        /// </summary>
        /// <param name="a">Object to compare</param>
        /// <param name="b">Object to compare</param>
        /// <returns>True if the two objects are equal, false otherwise.</returns>
        public bool Equals(EmailMessageDetail a, EmailMessageDetail b){ return 0 == this.Compare(a,b);}
        /// <summary>
        /// Returns a hashcode for the supplied EmailMessageDetail
        /// by simply calling the EmailMessageDetail's GetHashCode
        /// </summary>
        /// <param name="entity">EmailMessageDetail object</param>
        /// <returns>An integer representation of the hash code.</returns>
        public int GetHashCode(EmailMessageDetail entity){ return entity.GetHashCode();}
        /// <summary>
        /// Compares two EmailMessageDetail objects based upon the supplied WhichComparison property.
        /// </summary>
        /// <param name="a">A EmailMessageDetail Object</param>
        /// <param name="b">EmailMessageDetail object to compare</param>
        /// <returns>-1 if a is less b, 0 if a equals b, 1 if a is greater b.</returns>
        public int Compare(EmailMessageDetail a, EmailMessageDetail b){
	        // A new comparer is built on every call from the member's name, such as "StringData".
	        // Renaming an enum member changes which property is compared.
	        EntityPropertyComparer comparer = new EntityPropertyComparer(whichComparison.ToString());
	        return comparer.Compare(a,b);
        }
        #endregion
        #region properties
        /// <summary>
        /// Determines which EmailMessageDetailColumn will be used to compare the two 
        /// objects that are presented to the Compare/Equals/GetHashCode methods.
        /// </summary>
        /// <value>The which comparison.</value>
        public EmailMessageDetailColumn WhichComparison{
            get { return whichComparison; }
            // Changing this while a sort is using the comparer gives an inconsistent order, so set
            // it before sorting.
            set { whichComparison = value; }
        }
        #endregion
    }
}
