using System.Data;
namespace SmartMassEmail.Entities{
	/// <summary>
	/// Defines the behavior for an entity identifier.
	/// </summary>
	public interface IEntityId<EntityKey> : IEntity where EntityKey : IEntityKey, new(){

		/// <summary>
		/// Gets or sets the EntityId.
		/// </summary>
		EntityKey EntityId{get;set;}
	}	
}
