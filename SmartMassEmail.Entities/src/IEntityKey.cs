using System;
using System.Collections;
using System.Collections.Generic;
namespace SmartMassEmail.Entities{
    /// <summary>
    /// Describes the public interface for an <see cref="IEntityKey"/>
    /// </summary>
    public interface IEntityKey{
        /// <summary>
        /// Loads the key.
        /// </summary>
        /// <param name="values">The values.</param>
        void Load(IDictionary values);
        /// <summary>
        /// Convert the key's values to a dictioanry.
        /// </summary>
        /// <returns>Entity key for a dictionary object.</returns>
        IDictionary ToDictionary();
    }
}
