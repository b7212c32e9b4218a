using System;
using System.Collections;
using System.Collections.Generic;
namespace SmartMassEmail.Entities{
	/// <summary>
	/// EmailMessageDetailKey is class that handles the uniqueness of EmailMessageDetail instances.
	/// </summary>
	[Serializable]
	[System.CLSCompliant(true)]
	public class EmailMessageDetailKey : EntityKeyBase{
		
		#region private fields
		private EmailMessageDetailBase _entity;
		private System.Guid id;
		#endregion
		#region public constructors
		/// <summary>
		/// Constructs an instance of EmailMessageDetailKey
		/// </summary>
		public EmailMessageDetailKey() : base(){}
		/// <summary>
		/// Entity specific constructor for the EmailMessageDetailKey
		/// </summary>
		/// <param name="entity">EmailMessageDetailBase entity that the key is being generated for.</param>
		public EmailMessageDetailKey(EmailMessageDetailBase entity) {
			// Entity is stored even when null. A null entity leaves ID at Guid.Empty.
			this.Entity = entity;
			if (entity!=null){
				// The Guid is copied. Later changes to the entity's ID do not reach this key
				// unless made through the ID setter.
				this.id = entity.ID;
			}
		}
		/// <summary>
		/// Key based constructor for EmailMessageDetailKey
		/// </summary>
		/// <param name="id">Unique identifier used to instantiate the key.</param>
		public EmailMessageDetailKey(System.Guid id) {
			this.id = id;
		}
		#endregion

		#region properties
		/// <summary>
		/// Gets or sets the concrete entity for the EmailMessageDetailKey
		/// </summary>
		public EmailMessageDetailBase Entity {
			get {
				return _entity;
			}
			set {
				this._entity = value;
			}
		}
		/// <summary>
		/// Unique identifier for the EmailMessageDetailKey.
		/// </summary>
		///<remarks>
		///The Setter of this property alse sets the primary key (if there is one) in the corresponding concrete Entity.
		///</remarks>
		public System.Guid ID {
			get { return id; }
			set {
				// The attached entity is updated first, so key and entity keep the same ID.
				if(Entity!=null) {
					Entity.ID = value;
				}
				this.id = value;
			}
		}
		#endregion

		#region public methods
		/// <summary>
		/// Loads the key with the values in the IDictionary parameter
		/// </summary>
		/// <param name="values"></param>
		public override void Load(IDictionary values) {
			if (values != null){
				// A null "ID" entry resets the key to Guid.Empty. It goes through the ID setter,
				// so an attached entity gets the same value.
				this.ID = values["ID"] != null ? (System.Guid) EntityUtil.ChangeType(values["ID"], typeof(System.Guid)) : System.Guid.Empty;
			}
		}
		/// <summary>
		/// Returns an IDictionary collection containing the key for this entity.
		/// </summary>
		public override IDictionary ToDictionary() {
			IDictionary retVal = new Hashtable();
			// Uses the same "ID" name that Load reads, so this output can be passed back to Load.
			retVal.Add( "ID", this.ID );
			return retVal;
		}
		/// <summary>
		/// Returns a string representing the contents of the EmailMessageDetailKey
		/// </summary>
		/// <returns></returns>
		public override string ToString(){
			return string.Format("ID: {0}{1}", this.ID, Environment.NewLine);
		}
		#endregion
	}
}
