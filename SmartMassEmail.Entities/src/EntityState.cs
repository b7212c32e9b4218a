using System.Data;
namespace SmartMassEmail.Entities{
	/// <summary>
	/// An enumeration used to track the state of an object.
	/// </summary>
	public enum EntityState{
        /// <summary>
        /// The explicit values keep the numbering stable if members are reordered.
        /// </summary>
        Unchanged = 0,
        Added = 1,
        Changed = 2,
        Deleted = 3
	};
}
