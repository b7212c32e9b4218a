#region Using Directives

using System;
using System.Data;
using System.Xml.Serialization;
using System.Collections.Generic;
using System.ComponentModel;
using System.Globalization;
using SmartMassEmail.Entities;

#endregion

namespace SmartMassEmail.Entities
{
	///<summary>
	/// This class is the base class for the <see cref="EmailMessage"/> business entity.
	/// </summary>
	[Serializable]
	[DataObject, CLSCompliant(true)]
	public abstract class EmailMessageBase : EntityBase, IEntityId<EmailMessageKey>, IEntity, ICloneable, IEditableObject, IComponent, IDisposable
	{
		#region Variable Declarations

		private EmailMessageEntityData entityData;
		private EmailMessageEntityData backupData;
		
		private string entityTrackingKey;
		
		[NonSerialized]		
		private TList<EmailMessage> parentCollection;

		private bool inTxn = false;
		#endregion

		#region Events

		/// <summary>
		///  EventHandler is raised when a specific column value is changing.
		/// </summary>
		[field: NonSerialized]
		public event EmailMessageEventHandler ColumnChanging;
		
		/// <summary>
		///  EventHandler is raised when a specific column value has been changed.
		/// </summary>
		[field: NonSerialized]
		public event EmailMessageEventHandler ColumnChanged;
		
		#endregion

		#region Constructors
		
		/// <summary>
		/// Initializes a new instance of the <see cref="EmailMessageBase"/> class.
		/// </summary>
		public EmailMessageBase()
		{
			// Every instance starts with its own field holder and no edit snapshot.
			entityData = new EmailMessageEntityData();
			backupData = null;
		}

		/// <summary>
		/// Initializes a new instance of the <see cref="EmailMessageBase"/> class.
		/// </summary>
		/// <param name="emailMessageID"></param>
		/// <param name="emailMessageChangeStamp"></param>
		/// <param name="emailMessagePriority"></param>
		/// <param name="emailMessageStatus"></param>
		/// <param name="emailMessageNumberOfRetry"></param>
		/// <param name="emailMessageRetryTime"></param>
		/// <param name="emailMessageMaximumRetry"></param>
		/// <param name="emailMessageExpiryDatetime"></param>
		/// <param name="emailMessageArrivedDateTime"></param>
		/// <param name="emailMessageSenderInfo"></param>
		/// <param name="emailMessageEmailTo"></param>
		/// <param name="emailMessageEmailFrom"></param>
		/// <param name="emailMessageEmailSubject"></param>
		/// <param name="emailMessageEmailBody"></param>
		/// <param name="emailMessageEmailCC"></param>
		/// <param name="emailMessageEmailBCC"></param>
		/// <param name="emailMessageIsHtml"></param>
		public EmailMessageBase(System.Guid emailMessageID, System.DateTime emailMessageChangeStamp, System.Int32 emailMessagePriority, System.Int32 emailMessageStatus, System.Int32 emailMessageNumberOfRetry, System.DateTime emailMessageRetryTime, System.Int32 emailMessageMaximumRetry, System.DateTime emailMessageExpiryDatetime, System.DateTime emailMessageArrivedDateTime, System.String emailMessageSenderInfo, System.String emailMessageEmailTo, System.String emailMessageEmailFrom, System.String emailMessageEmailSubject, System.String emailMessageEmailBody, System.String emailMessageEmailCC, System.String emailMessageEmailBCC, System.Boolean emailMessageIsHtml)
		{
			entityData = new EmailMessageEntityData();
			backupData = null;

			this.ID = emailMessageID;
			this.ChangeStamp = emailMessageChangeStamp;
			this.Priority = emailMessagePriority;
			this.Status = emailMessageStatus;
			this.NumberOfRetry = emailMessageNumberOfRetry;
			this.RetryTime = emailMessageRetryTime;
			this.MaximumRetry = emailMessageMaximumRetry;
			this.ExpiryDatetime = emailMessageExpiryDatetime;
			this.ArrivedDateTime = emailMessageArrivedDateTime;
			this.SenderInfo = emailMessageSenderInfo;
			this.EmailTo = emailMessageEmailTo;
			this.EmailFrom = emailMessageEmailFrom;
			this.EmailSubject = emailMessageEmailSubject;
			this.EmailBody = emailMessageEmailBody;
			this.EmailCC = emailMessageEmailCC;
			this.EmailBCC = emailMessageEmailBCC;
			this.IsHtml = emailMessageIsHtml;
		}
		#endregion // End of Default ( Empty ) Class Constructor

		#region StaticCreateEmailMessage
		/// <summary>
		/// Create a <see cref="EmailMessage"/> object initialized with key properties.
		/// </summary>
		/// <param name="emailMessageID">System.Guid</param>
		/// <param name="emailMessageChangeStamp">System.DateTime</param>
		/// <param name="emailMessagePriority">System.Int32</param>
		/// <param name="emailMessageStatus">System.Int32</param>
		/// <param name="emailMessageNumberOfRetry">System.Int32</param>
		/// <param name="emailMessageRetryTime">System.DateTime</param>
		/// <param name="emailMessageMaximumRetry">System.Int32</param>
		/// <param name="emailMessageExpiryDatetime">System.DateTime</param>
		/// <param name="emailMessageArrivedDateTime">System.DateTime</param>
		/// <param name="emailMessageSenderInfo">System.String</param>
		/// <param name="emailMessageEmailTo">System.String</param>
		/// <param name="emailMessageEmailFrom">System.String</param>
		/// <param name="emailMessageEmailSubject">System.String</param>
		/// <param name="emailMessageEmailBody">System.String</param>
		/// <param name="emailMessageEmailCC">System.String</param>
		/// <param name="emailMessageEmailBCC">System.String</param>
		/// <param name="emailMessageIsHtml">System.Boolean</param>
		/// <returns></returns>
		public static EmailMessage CreateEmailMessage(System.Guid emailMessageID, System.DateTime emailMessageChangeStamp, System.Int32 emailMessagePriority, System.Int32 emailMessageStatus, System.Int32 emailMessageNumberOfRetry, System.DateTime emailMessageRetryTime, System.Int32 emailMessageMaximumRetry, System.DateTime emailMessageExpiryDatetime, System.DateTime emailMessageArrivedDateTime, System.String emailMessageSenderInfo, System.String emailMessageEmailTo, System.String emailMessageEmailFrom, System.String emailMessageEmailSubject, System.String emailMessageEmailBody, System.String emailMessageEmailCC, System.String emailMessageEmailBCC, System.Boolean emailMessageIsHtml)
		{
			// Goes through the property setters, so ColumnChanging and ColumnChanged fire for
			// every value that differs from the defaults.
			EmailMessage newEmailMessage = new EmailMessage();
			newEmailMessage.ID = emailMessageID;
			newEmailMessage.ChangeStamp = emailMessageChangeStamp;
			newEmailMessage.Priority = emailMessagePriority;
			newEmailMessage.Status = emailMessageStatus;
			newEmailMessage.NumberOfRetry = emailMessageNumberOfRetry;
			newEmailMessage.RetryTime = emailMessageRetryTime;
			newEmailMessage.MaximumRetry = emailMessageMaximumRetry;
			newEmailMessage.ExpiryDatetime = emailMessageExpiryDatetime;
			newEmailMessage.ArrivedDateTime = emailMessageArrivedDateTime;
			newEmailMessage.SenderInfo = emailMessageSenderInfo;
			newEmailMessage.EmailTo = emailMessageEmailTo;
			newEmailMessage.EmailFrom = emailMessageEmailFrom;
			newEmailMessage.EmailSubject = emailMessageEmailSubject;
			newEmailMessage.EmailBody = emailMessageEmailBody;
			newEmailMessage.EmailCC = emailMessageEmailCC;
			newEmailMessage.EmailBCC = emailMessageEmailBCC;
			newEmailMessage.IsHtml = emailMessageIsHtml;
			return newEmailMessage;
		}
		#endregion

		#region OnColumnChanging and OnColumnChanged

		/// <summary>
		/// Raises the <see cref="EmailMessage.ColumnChanging"/> event.
		/// </summary>
		/// <param name="column">The <see cref="EmailMessageColumn"/> that is changing.</param>
		public void OnColumnChanging(EmailMessageColumn column)
		{
			// Any edit to an entity that is not newly added drops it from the entity manager's
			// tracking, so a cached instance is not handed out after it diverges from the stored
			// row. This runs before the suppression check, so it happens even when events are
			// suppressed.
			if(IsEntityTracked && this.EntityState != EntityState.Added)
			{
				EntityManager.StopTracking(this.EntityTrackingKey);
			}
			
			if(SuppressEntityEvents)
				return;
				
			if(ColumnChanging != null)
				ColumnChanging(this, new EmailMessageEventArgs(column));
		}
		
		/// <summary>
		/// Raises the <see cref="EmailMessage.ColumnChanged"/> event.
		/// </summary>
		/// <param name="column">The <see cref="EmailMessageColumn"/> that changed.</param>
		public void OnColumnChanged(EmailMessageColumn column)
		{		
			// With events suppressed, neither ColumnChanged nor the parent-collection notification
			// fires, so bulk loads can set every field quietly.
			if(SuppressEntityEvents)
				return;
				
			if(ColumnChanged != null)
				ColumnChanged(this, new EmailMessageEventArgs(column));

			// Notify that a column has been changed.
            OnEntityChanged();
		}
		#endregion	//OnColumnChanging and OnColumnChange	
			
		#region Properties

        /// <summary>
        /// 
        /// </summary>
        /// <value>This type is guid.</value>
		[Bindable(true), DataObjectField(true, false, false)]
        [Description("")]
        public override System.Guid ID
		{
			get
			{
				return entityData.ID;
			}
			
			set
			{
                // Assigning the value already held returns early, so no events fire and the entity
                // state stays as it is.
                if (entityData.ID == value)
                    return;
                
				OnColumnChanging(EmailMessageColumn.ID);
				entityData.ID = value;
				// The key object is kept in step with the ID so lookups by EntityId see the new
				// value.
				EntityId.ID = value;
				// Only Unchanged moves to Changed; Added and other states are kept, so a new row
				// is still inserted rather than updated.
				if (this.EntityState == EntityState.Unchanged)
				{
					this.EntityState = EntityState.Changed;
				}
				OnColumnChanged(EmailMessageColumn.ID);
				OnPropertyChanged("ID");
			}
		}

		
		/// <summary>
		/// Id of the entity before any changed to it.
		/// </summary>
		[Browsable(false)]
		public virtual System.Guid OriginalID
		{
			get
			{
				return entityData.OriginalID;
			}
			set
			{
				entityData.OriginalID = value;
			}
		}
		
		/// <summary>
		/// 
		/// </summary>
		/// <value>This type is datetime.</value>
		[Bindable(true), DataObjectField(false, false, false)]
        [Description("")]
        public override System.DateTime ChangeStamp
		{
			get
			{
				return entityData.ChangeStamp;
			}
			
			set
			{
                if (entityData.ChangeStamp == value)
                    return;
				OnColumnChanging(EmailMessageColumn.ChangeStamp);
				entityData.ChangeStamp = value;
				if (this.EntityState == EntityState.Unchanged)
				{
					this.EntityState = EntityState.Changed;
				}
				OnColumnChanged(EmailMessageColumn.ChangeStamp);
				OnPropertyChanged("ChangeStamp");
			}
		}

		
		/// <summary>
		/// 
		/// </summary>
		/// <value>This type is int.</value>
		[Bindable(true), DataObjectField(false, false, false)]
        [Description("")]
        public virtual System.Int32 Priority
		{
			get
			{
				return entityData.Priority;
			}
			
			set
			{
                if (entityData.Priority == value)
                    return;
				OnColumnChanging(EmailMessageColumn.Priority);
				entityData.Priority = value;
				if (this.EntityState == EntityState.Unchanged)
				{
					this.EntityState = EntityState.Changed;
				}
				OnColumnChanged(EmailMessageColumn.Priority);
				OnPropertyChanged("Priority");
			}
		}

		
		/// <summary>
		/// 
		/// </summary>
		/// <value>This type is int.</value>
		[Bindable(true), DataObjectField(false, false, false)]
        [Description("")]
        public virtual System.Int32 Status
		{
			get
			{
				return entityData.Status;
			}
			
			set
			{
                if (entityData.Status == value)
                    return;
				OnColumnChanging(EmailMessageColumn.Status);
				entityData.Status = value;
				if (this.EntityState == EntityState.Unchanged)
				{
					this.EntityState = EntityState.Changed;
				}
				OnColumnChanged(EmailMessageColumn.Status);
				OnPropertyChanged("Status");
			}
		}

		
		/// <summary>
		/// 
		/// </summary>
		/// <value>This type is int.</value>
		[Bindable(true), DataObjectField(false, false, false)]
        [Description("")]
        public virtual System.Int32 NumberOfRetry
		{
			get
			{
				return entityData.NumberOfRetry;
			}
			
			set
			{
                if (entityData.NumberOfRetry == value)
                    return;
				OnColumnChanging(EmailMessageColumn.NumberOfRetry);
				entityData.NumberOfRetry = value;
				if (this.EntityState == EntityState.Unchanged)
				{
					this.EntityState = EntityState.Changed;
				}
				OnColumnChanged(EmailMessageColumn.NumberOfRetry);
				OnPropertyChanged("NumberOfRetry");
			}
		}

		
		/// <summary>
		/// 
		/// </summary>
		/// <value>This type is datetime.</value>
		[Bindable(true), DataObjectField(false, false, false)]
        [Description("")]
        public virtual System.DateTime RetryTime
		{
			get
			{
				return entityData.RetryTime;
			}
			
			set
			{
                if (entityData.RetryTime == value)
                    return;
				OnColumnChanging(EmailMessageColumn.RetryTime);
				entityData.RetryTime = value;
				if (this.EntityState == EntityState.Unchanged)
				{
					this.EntityState = EntityState.Changed;
				}
				OnColumnChanged(EmailMessageColumn.RetryTime);
				OnPropertyChanged("RetryTime");
			}
		}

		
		/// <summary>
		/// 
		/// </summary>
		/// <value>This type is int.</value>
		[Bindable(true), DataObjectField(false, false, false)]
        [Description("")]
        public virtual System.Int32 MaximumRetry
		{
			get
			{
				return entityData.MaximumRetry;
			}
			
			set
			{
                if (entityData.MaximumRetry == value)
                    return;
				OnColumnChanging(EmailMessageColumn.MaximumRetry);
				entityData.MaximumRetry = value;
				if (this.EntityState == EntityState.Unchanged)
				{
					this.EntityState = EntityState.Changed;
				}
				OnColumnChanged(EmailMessageColumn.MaximumRetry);
				OnPropertyChanged("MaximumRetry");
			}
		}

		
		/// <summary>
		/// 
		/// </summary>
		/// <value>This type is datetime.</value>
		[Bindable(true), DataObjectField(false, false, false)]
        [Description("")]
        public virtual System.DateTime ExpiryDatetime
		{
			get
			{
				return entityData.ExpiryDatetime;
			}
			
			set
			{
                if (entityData.ExpiryDatetime == value)
                    return;
				OnColumnChanging(EmailMessageColumn.ExpiryDatetime);
				entityData.ExpiryDatetime = value;
				if (this.EntityState == EntityState.Unchanged)
				{
					this.EntityState = EntityState.Changed;
				}
				OnColumnChanged(EmailMessageColumn.ExpiryDatetime);
				OnPropertyChanged("ExpiryDatetime");
			}
		}

		
		/// <summary>
		/// 
		/// </summary>
		/// <value>This type is datetime.</value>
		[Bindable(true), DataObjectField(false, false, false)]
        [Description("")]
        public virtual System.DateTime ArrivedDateTime
		{
			get
			{
				return entityData.ArrivedDateTime;
			}
			
			set
			{
                if (entityData.ArrivedDateTime == value)
                    return;
				OnColumnChanging(EmailMessageColumn.ArrivedDateTime);
				entityData.ArrivedDateTime = value;
				if (this.EntityState == EntityState.Unchanged)
				{
					this.EntityState = EntityState.Changed;
				}
				OnColumnChanged(EmailMessageColumn.ArrivedDateTime);
				OnPropertyChanged("ArrivedDateTime");
			}
		}

		
		/// <summary>
		/// 
		/// </summary>
		/// <value>This type is nvarchar.</value>
		[Bindable(true), DataObjectField(false, false, false, 1000)]
        [Description("")]
        public virtual System.String SenderInfo
		{
			get
			{
				return entityData.SenderInfo;
			}
			
			set
			{
                if (entityData.SenderInfo == value)
                    return;
				OnColumnChanging(EmailMessageColumn.SenderInfo);
				entityData.SenderInfo = value;
				if (this.EntityState == EntityState.Unchanged)
				{
					this.EntityState = EntityState.Changed;
				}
				OnColumnChanged(EmailMessageColumn.SenderInfo);
				OnPropertyChanged("SenderInfo");
			}
		}

		
		/// <summary>
		/// 
		/// </summary>
		/// <value>This type is nvarchar.</value>
		[Bindable(true), DataObjectField(false, false, false, 1000)]
        [Description("")]
        public virtual System.String EmailTo
		{
			get
			{
				return entityData.EmailTo;
			}
			
			set
			{
                if (entityData.EmailTo == value)
                    return;
				OnColumnChanging(EmailMessageColumn.EmailTo);
				entityData.EmailTo = value;
				if (this.EntityState == EntityState.Unchanged)
				{
					this.EntityState = EntityState.Changed;
				}
				OnColumnChanged(EmailMessageColumn.EmailTo);
				OnPropertyChanged("EmailTo");
			}
		}

		
		/// <summary>
		/// 
		/// </summary>
		/// <value>This type is nvarchar.</value>
		[Bindable(true), DataObjectField(false, false, false, 1000)]
        [Description("")]
        public virtual System.String EmailFrom
		{
			get
			{
				return entityData.EmailFrom;
			}
			
			set
			{
                if (entityData.EmailFrom == value)
                    return;
				OnColumnChanging(EmailMessageColumn.EmailFrom);
				entityData.EmailFrom = value;
				if (this.EntityState == EntityState.Unchanged)
				{
					this.EntityState = EntityState.Changed;
				}
				OnColumnChanged(EmailMessageColumn.EmailFrom);
				OnPropertyChanged("EmailFrom");
			}
		}

		
		/// <summary>
		/// 
		/// </summary>
		/// <value>This type is nvarchar.</value>
		[Bindable(true), DataObjectField(false, false, false, 1000)]
        [Description("")]
        public virtual System.String EmailSubject
		{
			get
			{
				return entityData.EmailSubject;
			}
			
			set
			{
                if (entityData.EmailSubject == value)
                    return;
				OnColumnChanging(EmailMessageColumn.EmailSubject);
				entityData.EmailSubject = value;
				if (this.EntityState == EntityState.Unchanged)
				{
					this.EntityState = EntityState.Changed;
				}
				OnColumnChanged(EmailMessageColumn.EmailSubject);
				OnPropertyChanged("EmailSubject");
			}
		}

		
		/// <summary>
		/// 
		/// </summary>
		/// <value>This type is ntext.</value>
		[Bindable(true), DataObjectField(false, false, false)]
        [Description("")]
        public virtual System.String EmailBody
		{
			get
			{
				return entityData.EmailBody;
			}
			
			set
			{
                if (entityData.EmailBody == value)
                    return;
				OnColumnChanging(EmailMessageColumn.EmailBody);
				entityData.EmailBody = value;
				if (this.EntityState == EntityState.Unchanged)
				{
					this.EntityState = EntityState.Changed;
				}
				OnColumnChanged(EmailMessageColumn.EmailBody);
				OnPropertyChanged("EmailBody");
			}
		}

		
		/// <summary>
		/// 
		/// </summary>
		/// <value>This type is nvarchar.</value>
		[Bindable(true), DataObjectField(false, false, false, 1000)]
        [Description("")]
        public virtual System.String EmailCC
		{
			get
			{
				return entityData.EmailCC;
			}
			
			set
			{
                if (entityData.EmailCC == value)
                    return;
				OnColumnChanging(EmailMessageColumn.EmailCC);
				entityData.EmailCC = value;
				if (this.EntityState == EntityState.Unchanged)
				{
					this.EntityState = EntityState.Changed;
				}
				OnColumnChanged(EmailMessageColumn.EmailCC);
				OnPropertyChanged("EmailCC");
			}
		}

		
		/// <summary>
		/// 
		/// </summary>
		/// <value>This type is nvarchar.</value>
		[Bindable(true), DataObjectField(false, false, false, 1000)]
        [Description("")]
        public virtual System.String EmailBCC
		{
			get
			{
				return entityData.EmailBCC;
			}
			
			set
			{
                if (entityData.EmailBCC == value)
                    return;
				OnColumnChanging(EmailMessageColumn.EmailBCC);
				entityData.EmailBCC = value;
				if (this.EntityState == EntityState.Unchanged)
				{
					this.EntityState = EntityState.Changed;
				}
				OnColumnChanged(EmailMessageColumn.EmailBCC);
				OnPropertyChanged("EmailBCC");
			}
		}

		
		/// <summary>
		/// 
		/// </summary>
		/// <value>This type is bit.</value>
		[Bindable(true), DataObjectField(false, false, false)]
        [Description("")]
        public virtual System.Boolean IsHtml
		{
			get
			{
				return entityData.IsHtml;
			}
			
			set
			{
                if (entityData.IsHtml == value)
                    return;
				OnColumnChanging(EmailMessageColumn.IsHtml);
				entityData.IsHtml = value;
				if (this.EntityState == EntityState.Unchanged)
				{
					this.EntityState = EntityState.Changed;
				}
				OnColumnChanged(EmailMessageColumn.IsHtml);
				OnPropertyChanged("IsHtml");
			}
		}

		#endregion
		
		#region Source Table Information
		/// <summary>
		/// Returns the name of the table in the database that the data in this
		/// object maps to.
		/// </summary>
		[Browsable(false), XmlIgnore()]
		public override string TableName
		{
			get { return @"EmailMessage"; }
		}


		///<summary>
		/// Return the list of the Table Columns
		///</summary>
        [Browsable(false), XmlIgnore()]
		public override string[] TableColumns
		{
			get
			{
                // The order matches the order of the properties and the constructor parameters.
                return new string[]{
                    "ID", 
                    "ChangeStamp", 
                    "Priority", 
                    "Status", 
                    "NumberOfRetry", 
                    "RetryTime", 
                    "MaximumRetry", 
                    "ExpiryDatetime", 
                    "ArrivedDateTime", 
                    "SenderInfo", 
                    "EmailTo", 
                    "EmailFrom", 
                    "EmailSubject", 
                    "EmailBody", 
                    "EmailCC", 
                    "EmailBCC", 
                    "IsHtml"
                    };
			}
		}
		#endregion		
		
		#region Child Property initialization
		
		/// <summary>
		/// 
		/// </summary>		
		[Bindable(true)]
		public TList<EmailMessageDetail> EmailMessageDetailCollection
		{
			get
			{
				return entityData.EmailMessageDetailCollection;
			}

			set
			{
				entityData.EmailMessageDetailCollection = value;
			}
		}
		
		#endregion 
		
		#region CancelAddNew Event

		/// <summary>
		/// Represents the method that handles the CancelAddNew event.
		/// </summary>
		public delegate void CancelAddNewEventHandler(object sender, EventArgs e);
		
		/// <summary>
		/// Event is raised when AddNew object gets canceled.
		/// </summary>
		[field: NonSerialized]
		public event CancelAddNewEventHandler CancelAddNew;
		
		/// <summary>
		/// Raises the CancelAddNew event.
		/// </summary>
		public void OnCancelAddNew()
		{		
			if(SuppressEntityEvents)
				return;
				
			if(CancelAddNew != null)
				CancelAddNew(this, EventArgs.Empty);
		}

		#endregion
		
		#region IEditableObject Members
		
		/// <summary>
		/// Begins an edit on an object.
		/// </summary>
		void IEditableObject.BeginEdit()
		{
			// Nested BeginEdit calls are ignored while an edit is open, so the snapshot always
			// holds the values from the first call.
			if (!inTxn)
			{
				// The snapshot is a field-by-field copy of the data holder; strings are shared,
				// which is harmless because they are immutable.
				this.backupData = this.entityData.Clone() as EmailMessageEntityData;
				inTxn = true;
			}
		}
		
		/// <summary>
		/// Discards changes since the last BeginEdit call.
		/// </summary>
		void IEditableObject.CancelEdit()
		{
			if (inTxn)
			{
				// Restores every field from the snapshot in one swap, without raising change
				// events.
				this.entityData = this.backupData;
				this.backupData = null;
				inTxn = false;
				
				// added for bindingsource
				if (bindingIsNew)
				{
					// we wan't to trigger remove from parentCollection
					if (parentCollection != null)
                        parentCollection.Remove((EmailMessage)this);
				}
			}
		}
		
		/// <summary>
		/// Pushes changes since the last BeginEdit or IBindingList.AddNew
		/// call into the underlying object.
		/// </summary>
		void IEditableObject.EndEdit()
		{
			if (inTxn)
			{
				// The snapshot is dropped whether or not anything changed; after this, CancelEdit
				// has nothing to restore.
				backupData = null;
			
				if (this.IsDirty)
				{		
					// added for bindingsource
					if (bindingIsNew)
					{
						// once the edit is ended the object state is changed to added
						this.EntityState = EntityState.Added;
						bindingIsNew = false;
					}
					else
					{
						// A pre-existing row that was edited is marked Changed; rows already Added
						// or Deleted keep their state.
						if(this.EntityState == EntityState.Unchanged)
							this.EntityState = EntityState.Changed;
					}
				}
				// Cleared on every path, so a row that was added through binding and ended without
				// changes is no longer treated as pending.
				bindingIsNew = false;
				inTxn = false;
			}		
		}
		#endregion
				
		#region ParentCollection
		/// <summary>
		/// Gets or sets the ParentCollection property
		/// </summary>
		[Browsable(false), XmlIgnore()]
		public override object ParentCollection
		{
			get
			{
				return parentCollection;
			}
			set
			{
				// A value that is not a TList of EmailMessage is stored as null, which turns off
				// collection notifications and the removal on CancelEdit.
				parentCollection = value as TList<EmailMessage>;
			}
		}
		
	    /// <summary>
        /// This event fires under the following conditions:
        /// - if the "entity notification is not suppresed" or "inTxn is false" and 
		///   the ParentCollection is assigned
        /// </summary>
		private void OnEntityChanged()
		{
            // This feature only applies against entities that are contained in a collection
            if((!SuppressEntityEvents && !inTxn) && (parentCollection != null))
            {
                parentCollection.EntityChanged(this as EmailMessage);
            }
		}
		#endregion
				
		#region Data Properties
			
		/// <summary>
		/// Cancels the changes associated with this EntityBase.
		/// </summary>
		public override void CancelChanges()
		{
			// This always throws; use the IEditableObject methods to undo edits.
			throw new NotImplementedException("Method currently not Supported.");
		}

		#endregion
		
		#region Clone Methods
		
		/// <summary>
		/// Returns a Typed EmailMessage Entity
		/// </summary>
		public virtual EmailMessage Copy()
		{
			//shallow copy entity
			EmailMessage copy = new EmailMessage();
			copy.ID = this.ID;
			// Copied after ID so the copy still refers to the same stored row as the source.
			copy.OriginalID = this.OriginalID;
			copy.ChangeStamp = this.ChangeStamp;
			copy.Priority = this.Priority;
			copy.Status = this.Status;
			copy.NumberOfRetry = this.NumberOfRetry;
			copy.RetryTime = this.RetryTime;
			copy.MaximumRetry = this.MaximumRetry;
			copy.ExpiryDatetime = this.ExpiryDatetime;
			copy.ArrivedDateTime = this.ArrivedDateTime;
			copy.SenderInfo = this.SenderInfo;
			copy.EmailTo = this.EmailTo;
			copy.EmailFrom = this.EmailFrom;
			copy.EmailSubject = this.EmailSubject;
			copy.EmailBody = this.EmailBody;
			copy.EmailCC = this.EmailCC;
			copy.EmailBCC = this.EmailBCC;
			copy.IsHtml = this.IsHtml;
			// Accepting changes marks the copy as unchanged, so the copy is not treated as a new
			// or modified row.
			copy.AcceptChanges();
			return copy;
		}
		
		/// <summary>
		/// Returns a copy of this Entity.
		/// </summary>
        /// <remarks>
        /// The child collections within are shallow copies.
        /// </remarks>
		/// <returns></returns>
		public object Clone()
		{
			return this.Copy();
		}
		
		/// <summary>
		/// Makes a copy of the object x.
		/// </summary>
        /// <remarks>
        /// If the object x implements ICloneable, executes ICloneable.Clone(),
        /// otherwise throws System.NotSupportException because we do not
        /// depend on runtime reflection.
        /// </remarks>
		static public object MakeCopyOf(object x) 
		{
			// Only types that implement ICloneable are copied; anything else throws, with no
			// fallback to reflection.
			if (x is ICloneable) {
				return ((ICloneable)x).Clone();
			}
			else {
				throw new NotSupportedException("Object Does Not Implement the ICloneable Interface.");
			}
		}

        /// <summary>
        /// Return a deep copy of this object.
        /// Use this method instead of the Clone's method.
		/// </summary>
        public virtual EmailMessage DeepCopy()
        {
	        // A deep copy, unlike Copy, goes through EntityHelper rather than copying each
	        // property here.
	        return EntityHelper.Clone<EmailMessage>(this as EmailMessage);
        }
		
		#region Equals Methods
		/// <summary>
		/// Determines whether the specified <see cref="System.Object"/> 
		/// is equal to the current <see cref="EmailMessage"/>.
		/// </summary>
		/// <param name="toObject">The <see cref="System.Object"/> to compare with the current <see cref="EmailMessage"/>.</param>
		/// <returns><c>true</c> if the specified <see cref="System.Object"/> is equal to 
		/// the current <see cref="EmailMessage"/>; otherwise, <c>false</c>.</returns>
		public virtual bool Equals(EmailMessageBase toObject)
		{
			if (toObject == null) return false;
			return Equals(this, toObject);
		}
		
		/// <summary>
		/// Equalses the specified CurrentObject.
		/// </summary>
		/// <param name="Object1">The CurrentObject.</param>
		/// <param name="Object2">The Object to compare to.</param>
		/// <returns>Returns true or false depending on equality.</returns>
		public static bool Equals(EmailMessageBase Object1, EmailMessageBase Object2)
		{
			// Two nulls count as equal; exactly one null counts as unequal.
			if (Object1 == null && Object2 == null) return true;
			if (Object1 == null ^ Object2 == null) return false;
			
			// Every column, including ChangeStamp and the retry fields, is compared; the detail
			// collection and entity state are not, and strings are compared by value.
			bool result = true;
			
			if (Object1.ID != Object2.ID) result = false;
			if (Object1.ChangeStamp != Object2.ChangeStamp) result = false;
			if (Object1.Priority != Object2.Priority) result = false;
			if (Object1.Status != Object2.Status) result = false;
			if (Object1.NumberOfRetry != Object2.NumberOfRetry) result = false;
			if (Object1.RetryTime != Object2.RetryTime) result = false;
			if (Object1.MaximumRetry != Object2.MaximumRetry) result = false;
			if (Object1.ExpiryDatetime != Object2.ExpiryDatetime) result = false;
			if (Object1.ArrivedDateTime != Object2.ArrivedDateTime) result = false;
			if (Object1.SenderInfo != Object2.SenderInfo) result = false;
			if (Object1.EmailTo != Object2.EmailTo) result = false;
			if (Object1.EmailFrom != Object2.EmailFrom) result = false;
			if (Object1.EmailSubject != Object2.EmailSubject) result = false;
			if (Object1.EmailBody != Object2.EmailBody) result = false;
			if (Object1.EmailCC != Object2.EmailCC) result = false;
			if (Object1.EmailBCC != Object2.EmailBCC) result = false;
			if (Object1.IsHtml != Object2.IsHtml) result = false;
			return result;
		}

		#endregion

		#endregion

		#region IComponent Members

		private ISite _site = null;
		/// <summary>
		/// Gets or sets the <see cref="ISite"/> associated with the <see cref="EmailMessage"/>.
		/// </summary>
		[Browsable(false), XmlIgnore(), SoapIgnore()]
		public ISite Site
		{
			get { return _site; }
			set { _site = value; }
		}
		
		/// <summary>
		/// Occurs when the component is disposed by a call to the 
		/// <see cref="Dispose()"/> method.
		/// </summary>
		[field: NonSerialized]
		public event EventHandler Disposed;

		/// <summary>
		/// Disposes the EmailMessageBase instance.
		/// </summary>
		public void Dispose()
		{
			// The collection link is cut before the Disposed event fires, so handlers cannot reach
			// the collection through this entity.
			this.parentCollection = null;	
			
			Dispose(true);
			GC.SuppressFinalize(this);
		}
		
		/// <summary>
		/// If the Dispose method was not called by your code, then we dispose of our own resources.
		/// NOTE: Managed resources are not disposed, in this context.
		/// </summary>
		protected virtual void Dispose(bool disposing)
		{
			if (disposing)
			{
				if (Disposed != null) 
					Disposed(this, EventArgs.Empty);
			}
		}
		#endregion IComponent Members

		#region IEntityId Members

		/// <summary>
		/// Gets the Composite Key for this entity.
		/// </summary>
		[XmlIgnore()]
		public EmailMessageKey EntityId
		{
			get 
			{
				// Created lazily and bound to this entity; the ID setter then updates it in place.
				if ( _entityId == null )
				{
					_entityId = new EmailMessageKey(this);
				}
				return _entityId; 
			}
			set
			{
				if ( value != null )
				{
					// A key that is assigned is re-pointed at this entity, so one key object
					// should not be shared between entities.
					value.Entity = this;
				}
				_entityId = value;
			}
		}
		
		private EmailMessageKey _entityId;
		
		#endregion
		
		#region IEntity Members

		/// <summary>
		/// Tracking Key for the Entity.
		/// </summary>
		[XmlIgnore()]
		public override string EntityTrackingKey
		{
			get 
			{
				// Built once from the ID at first read and then cached. Changing ID later does not
				// change this key, and setting it to null is ignored.
				if ( this.entityTrackingKey == null )
					this.entityTrackingKey = "EmailMessage" + this.ID.ToString();
				return entityTrackingKey;
			}
			set
			{
				if(value != null)
					this.entityTrackingKey = value;
			}
		}

		#endregion
		
		#region ToString Method

		/// <summary>
		/// Prints all the values of the <see cref="EmailMessage"/> instance.
		/// </summary>
		/// <returns>A formatted string.</returns>
		public override string ToString()
		{
			// The invariant culture keeps dates and numbers formatted the same on every machine.
			// Index 17 is the line break and 18 is the runtime type name, so the output starts
			// with the type and each field sits on its own line.
			return string.Format(
				CultureInfo.InvariantCulture, 
				"{18}{17}- ID: {0}{17}- ChangeStamp: {1}{17}- Priority: {2}{17}- Status: {3}{17}- NumberOfRetry: {4}{17}- RetryTime: {5}{17}- MaximumRetry: {6}{17}- ExpiryDatetime: {7}{17}- ArrivedDateTime: {8}{17}- SenderInfo: {9}{17}- EmailTo: {10}{17}- EmailFrom: {11}{17}- EmailSubject: {12}{17}- EmailBody: {13}{17}- EmailCC: {14}{17}- EmailBCC: {15}{17}- IsHtml: {16}{17}", 
				this.ID,
				this.ChangeStamp,
				this.Priority,
				this.Status,
				this.NumberOfRetry,
				this.RetryTime,
				this.MaximumRetry,
				this.ExpiryDatetime,
				this.ArrivedDateTime,
				this.SenderInfo,
				this.EmailTo,
				this.EmailFrom,
				this.EmailSubject,
				this.EmailBody,
				this.EmailCC,
				this.EmailBCC,
				this.IsHtml,
				Environment.NewLine,
				this.GetType());	
		}
		#endregion

		#region Validation methods

		/// <summary>
		/// Adds custom validation rules.
		/// Rules are defined on the <see cref="ValidationRules"/> class.
		/// </summary>
		protected override void AddValidationRules()
		{
			// The string columns must be non-null. All of them except EmailBody are limited to
			// 1000 characters, matching the nvarchar(1000) sizes on the properties; EmailBody is
			// ntext and has no length rule.
			ValidationRules.AddRule(Validation.CommonRules.NotNull, "SenderInfo");
			ValidationRules.AddRule(Validation.CommonRules.StringMaxLength, new Validation.CommonRules.MaxLengthRuleArgs("SenderInfo", 1000));
			ValidationRules.AddRule(Validation.CommonRules.NotNull, "EmailTo");
			ValidationRules.AddRule(Validation.CommonRules.StringMaxLength, new Validation.CommonRules.MaxLengthRuleArgs("EmailTo", 1000));
			ValidationRules.AddRule(Validation.CommonRules.NotNull, "EmailFrom");
			ValidationRules.AddRule(Validation.CommonRules.StringMaxLength, new Validation.CommonRules.MaxLengthRuleArgs("EmailFrom", 1000));
			ValidationRules.AddRule(Validation.CommonRules.NotNull, "EmailSubject");
			ValidationRules.AddRule(Validation.CommonRules.StringMaxLength, new Validation.CommonRules.MaxLengthRuleArgs("EmailSubject", 1000));
			ValidationRules.AddRule(Validation.CommonRules.NotNull, "EmailBody");
			ValidationRules.AddRule(Validation.CommonRules.NotNull, "EmailCC");
			ValidationRules.AddRule(Validation.CommonRules.StringMaxLength, new Validation.CommonRules.MaxLengthRuleArgs("EmailCC", 1000));
			ValidationRules.AddRule(Validation.CommonRules.NotNull, "EmailBCC");
			ValidationRules.AddRule(Validation.CommonRules.StringMaxLength, new Validation.CommonRules.MaxLengthRuleArgs("EmailBCC", 1000));
		}
		#endregion

		[Serializable]
		[EditorBrowsable(EditorBrowsableState.Never)]
		internal class EmailMessageEntityData : ICloneable
		{
			public System.Guid ID;
			public System.Guid OriginalID;
			/// <summary>
			/// New entities start with DateTime.MinValue dates, zero counts and empty strings, so
			/// the not-null rules pass until a caller sets null.
			/// </summary>
			public System.DateTime ChangeStamp = System.DateTime.MinValue;
			public System.Int32 Priority = 0;
			public System.Int32 Status = 0;
			public System.Int32 NumberOfRetry = 0;
			public System.DateTime RetryTime = System.DateTime.MinValue;
			public System.Int32 MaximumRetry = 0;
			public System.DateTime ExpiryDatetime = System.DateTime.MinValue;
			public System.DateTime ArrivedDateTime = System.DateTime.MinValue;
			public System.String SenderInfo = string.Empty;
			public System.String EmailTo = string.Empty;
			public System.String EmailFrom = string.Empty;
			public System.String EmailSubject = string.Empty;
			public System.String EmailBody = string.Empty;
			public System.String EmailCC = string.Empty;
			public System.String EmailBCC = string.Empty;
			public System.Boolean IsHtml = false;
#region Clone Method
			public object Clone()
			{
				EmailMessageEntityData _tmp = new EmailMessageEntityData();
				_tmp.ID = this.ID;
				_tmp.OriginalID = this.OriginalID;
				
				_tmp.ChangeStamp = this.ChangeStamp;
				_tmp.Priority= this.Priority;
				_tmp.Status= this.Status;
				_tmp.NumberOfRetry= this.NumberOfRetry;
				_tmp.RetryTime = this.RetryTime;
				_tmp.MaximumRetry= this.MaximumRetry;
				_tmp.ExpiryDatetime = this.ExpiryDatetime;
				_tmp.ArrivedDateTime = this.ArrivedDateTime;
				_tmp.SenderInfo = this.SenderInfo;
				_tmp.EmailTo = this.EmailTo;
				_tmp.EmailFrom = this.EmailFrom;
				_tmp.EmailSubject = this.EmailSubject;
				_tmp.EmailBody = this.EmailBody;
				_tmp.EmailCC = this.EmailCC;
				_tmp.EmailBCC = this.EmailBCC;
				_tmp.IsHtml = this.IsHtml;
				return _tmp;
			}
#endregion
#region Child Table Memebers

			private TList<EmailMessageDetail> emailMessageDetail;
			public TList<EmailMessageDetail> EmailMessageDetailCollection
			{
				get
				{
					// Created on first read, so the getter never returns null unless null was
					// assigned and read before any access; reading it on a fresh entity allocates
					// an empty list.
					if(this.emailMessageDetail == null)
					{
						this.emailMessageDetail = new TList<EmailMessageDetail>();
					}

					return emailMessageDetail;
				}
				set
				{
					emailMessageDetail = value;
				}
			}
#endregion
		}
		
	} // End of BaseClass
}
