using System;
using System.Reflection;
namespace SmartMassEmail.Entities{
    /// <summary>
    /// Describes the public interface for an <see cref="IEntityFactory"/>
    /// </summary>
    public interface IEntityFactory{
        /// <summary>
        /// Gets or sets the current assembly of Entities.
        /// </summary>
        /// <value>The current entity assembly.</value>
        [System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Naming", "CA1720:IdentifiersShouldNotContainTypeNames", MessageId="int")]
        Assembly CurrentEntityAssembly{ get; set; }
        /// <summary>
        /// Create an Entity based upon a string containing
        /// the name of the Type
        /// </summary>
        /// <param name="typeString"></param>
        /// <param name="defaultType"></param>
        /// <returns></returns>
        [System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Naming", "CA1720:IdentifiersShouldNotContainTypeNames", MessageId="Type")]
        IEntity CreateEntity(string typeString, Type defaultType);
    }
}
