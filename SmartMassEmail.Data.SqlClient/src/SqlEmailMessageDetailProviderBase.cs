#region Using Directives

using System;
using System.Data;
using System.Data.Common;
using System.Data.SqlTypes;
using System.Data.SqlClient;
using System.ComponentModel;
using System.Collections.Generic;
using Microsoft.Practices.EnterpriseLibrary.Data;
using Microsoft.Practices.EnterpriseLibrary.Data.Sql;

using SmartMassEmail.Entities;
using SmartMassEmail.Data;
using SmartMassEmail.Data.Bases;

#endregion

namespace SmartMassEmail.Data.SqlClient
{
	/// <summary>
	/// This class is the base class for any <see cref="EmailMessageDetailProviderBase"/> implementation.
	/// It contains overridden methods to perform actions against a SQL Server data store.
	/// </summary>
	public class SqlEmailMessageDetailProviderBase : EmailMessageDetailProviderBase
	{
	#region Declarations

		private string _connectionString;
		private bool _useStoredProcedure;
		private string _providerInvariantName;

	#endregion

        #region Construtors
    
        /// <summary>
		/// Initializes a new instance of the <see cref="SqlEmailMessageDetailProviderBase"/> class.
		/// </summary>
		public SqlEmailMessageDetailProviderBase() : base()
		{
		}
	
		/// <summary>
		/// Initializes a new instance of the <see cref="SqlEmailMessageDetailProviderBase"/> class.
		/// </summary>
		/// <param name="connectionString">The connection string.</param>
		/// <param name="useStoredProcedure">Use Stored Procedure</param>
		/// <param name="providerInvariantName">Provider Invariant Name</param>
		public SqlEmailMessageDetailProviderBase(string connectionString, bool useStoredProcedure, string providerInvariantName) : base()
		{
			_connectionString = connectionString;
			_useStoredProcedure = useStoredProcedure;
			_providerInvariantName = providerInvariantName;
		}

        #endregion

	#region Properties

	/// <summary>
	/// Gets or sets the Connection String
	/// </summary>
	/// <value>The Connection String.</value>
	public string ConnectionString
	{
		get {return _connectionString; }
		set { _connectionString = value; }
	}

	/// <summary>
	/// Gets or sets the Use Stored Procedure
	/// </summary>
	/// <value>The Use Stored Procedure.</value>
	public bool UseStoredProcedure
	{
		get {return _useStoredProcedure; }
		set { _useStoredProcedure = value; }
	}

	/// <summary>
	/// Gets or sets the Provider Invariant Name
	/// </summary>
	/// <value>The Provider Invariant Name.</value>
	public string ProviderInvariantName
	{
		get {return _providerInvariantName; }
		set { _providerInvariantName = value; }
	}

	#endregion

	#region ActionMethods 

	#region Delete
	///<summary>
	/// Deletes a record from the EmailMessageDetail table. 
	///</summary>
	/// <remarks>
	///This methods uses the stored procedure to delete the records.
	/// </remarks>
    /// <param name="transactionManager">A <see cref="TransactionManager"/> object.</param>
	/// <param name="id">
	///		A <see cref="System.Guid"/> instance that is the <c>ID</c> of the current entity.
	/// Primary Key.
	/// </param>
	/// <returns>Returns a bool value indicating if the operation succeeded.</returns>
	/// <exception cref="SqlException">Occurs when a database error occurs.</exception>
	public override bool Delete(TransactionManager transactionManager, System.Guid id)
	{
		// Each call builds a new SqlDatabase from the current connection string, so a change to
		// ConnectionString takes effect on the next call.
		Database database = new SqlDatabase(_connectionString);
		// The last argument selects whether the named procedure is called directly or run through
		// a different command setup.
		DbCommand commandWrapper = StoredProcedureProvider.GetCommandWrapper(database, "dbo.EmailMessageDetail_Delete", this._useStoredProcedure);
		
		database.AddInParameter(commandWrapper, "@ID", DbType.Guid, id);
		
		int results = 0;
		
		if (transactionManager != null)
			results = Utility.ExecuteNonQuery(transactionManager, commandWrapper);
		else
			results = Utility.ExecuteNonQuery(database, commandWrapper);
			
		// Tracking stops even when no row was deleted, using a key built from the ID alone.
		if(DataRepository.Provider.EnableEntityTracking)
		{
			string entityKey = EntityLocator.ConstructKeyFromPkItems(typeof(EmailMessageDetail), id);
			EntityManager.StopTracking(entityKey);
		}
		
		// A count of zero means no row matched the ID, so the method returns false. Any positive
		// count is true.
		if(results == 0)
		{
			return false;
		}
		return Convert.ToBoolean(results);
	} // End Delete Method

	#endregion

    #region Find
		
	/// <summary>
	/// Returns a rowcount of items using.
	/// </summary>
    /// <param name="transactionManager">A <see cref="TransactionManager"/> object.</param>
	/// <param name="whereClause">A <see cref="String"/> object.</param>
	/// <param name="start">Gets or sets the index of the first row to select.</param>
	/// <param name="pageLength">Number of resulting rows in the set starting at Start.</param>
	/// <param name="count">Total count of resulting rows unrestricted by start and pageLength.</param>
	/// <returns>Returns a <see cref="TList&lt;EmailMessageDetail&gt;"/> class.</returns>
	public override TList<EmailMessageDetail> Find(TransactionManager transactionManager, string whereClause, int start, int pageLength,out int count)
	{
		count = -1;
		// A semicolon anywhere in the filter returns an empty list without touching the database,
		// and count stays -1.
		if (whereClause.IndexOf(";") > -1)
			return new TList<EmailMessageDetail>();
		Database database = new SqlDatabase(_connectionString);
		DbCommand commandWrapper = StoredProcedureProvider.GetCommandWrapper(database, "dbo.EmailMessageDetail_Find", this._useStoredProcedure);
	
		bool searchUsingOR = false;
		
		// IndexOf returns 0 when the clause starts with "OR", so only an "OR" after the first
		// character turns on OR matching. Any "OR" in a value, such as in a name, also counts.
		if (whereClause.IndexOf("OR") > 0)
			searchUsingOR = true;

		database.AddInParameter(commandWrapper, "@SearchUsingOR", DbType.Boolean, searchUsingOR);
		// Every column parameter starts as DBNull, and only the columns named in the filter get a
		// value afterwards.
		database.AddInParameter(commandWrapper, "@ID", DbType.Guid, System.DBNull.Value);
		database.AddInParameter(commandWrapper, "@ChangeStamp", DbType.DateTime, System.DBNull.Value);
		database.AddInParameter(commandWrapper, "@IsBinary", DbType.Int32, System.DBNull.Value);
		database.AddInParameter(commandWrapper, "@Name", DbType.AnsiString, System.DBNull.Value);
		database.AddInParameter(commandWrapper, "@BinaryData", DbType.Binary, System.DBNull.Value);
		database.AddInParameter(commandWrapper, "@StringData", DbType.AnsiString, System.DBNull.Value);
		database.AddInParameter(commandWrapper, "@EmailMessageID", DbType.Guid, System.DBNull.Value);
		// Replacing "AND"/"OR" runs before lowercasing, so only uppercase connectors split the
		// clause; lowercase "and" or "or" stays inside a single pair. The replace also hits those
		// letters inside values, so a value such as 'ORDER' is split at its "OR".
		whereClause = whereClause.Replace("AND", "|").Replace("OR", "|");
		char[] sep = new char[]{'|'};
		char[] sep2 = new char[]{'='};
		char[] sep3 = new char[]{'\''};
		// Lowercasing happens after the split and applies to values too, so a name or string value
		// is always sent to the procedure in lower case.
		string[] whereClauses = whereClause.ToLower().Split(sep);
		
		foreach(string paramValuePair in whereClauses){

			// Each pair must start with the column name followed by a space or '='. Any pair that
			// matches no column throws, so one unknown column fails the whole call.
			if(paramValuePair.Trim().StartsWith("id ") || paramValuePair.Trim().StartsWith("id=")){
				// Replace strips every "id" in the pair, not just the prefix, before trimming '=',
				// spaces and single quotes. For example "id = 'abc'" becomes "abc", which then
				// must parse as a Guid or the constructor throws FormatException.
				database.SetParameterValue(commandWrapper, "@ID", new System.Guid(paramValuePair.Replace("id", "").Trim().TrimStart(sep2).Trim().Trim(sep3)));
			}
			else 
			if(paramValuePair.Trim().StartsWith("changestamp ") || paramValuePair.Trim().StartsWith("changestamp=")){
				database.SetParameterValue(commandWrapper, "@ChangeStamp", paramValuePair.Replace("changestamp", "").Trim().TrimStart(sep2).Trim().Trim(sep3));
			}
			else 
			if(paramValuePair.Trim().StartsWith("isbinary ") || paramValuePair.Trim().StartsWith("isbinary=")){
				database.SetParameterValue(commandWrapper, "@IsBinary", paramValuePair.Replace("isbinary", "").Trim().TrimStart(sep2).Trim().Trim(sep3));
			}
			else 
			if(paramValuePair.Trim().StartsWith("name ") || paramValuePair.Trim().StartsWith("name=")){
				database.SetParameterValue(commandWrapper, "@Name", paramValuePair.Replace("name", "").Trim().TrimStart(sep2).Trim().Trim(sep3));
			}
			else 
			if(paramValuePair.Trim().StartsWith("binarydata ") || paramValuePair.Trim().StartsWith("binarydata=")){
				database.SetParameterValue(commandWrapper, "@BinaryData", paramValuePair.Replace("binarydata", "").Trim().TrimStart(sep2).Trim().Trim(sep3));
			}
			else 
			if(paramValuePair.Trim().StartsWith("stringdata ") || paramValuePair.Trim().StartsWith("stringdata=")){
				database.SetParameterValue(commandWrapper, "@StringData", paramValuePair.Replace("stringdata", "").Trim().TrimStart(sep2).Trim().Trim(sep3));
			}
			else 
			if(paramValuePair.Trim().StartsWith("emailmessageid ") || paramValuePair.Trim().StartsWith("emailmessageid=")){
				// This test is reached only after the "id" test fails, which it does here because
				// "emailmessageid" does not start with "id".
				database.SetParameterValue(commandWrapper, "@EmailMessageID", new System.Guid(paramValuePair.Replace("emailmessageid", "").Trim().TrimStart(sep2).Trim().Trim(sep3)));
			}
			else
				throw new ArgumentException("Unable to use this part of the where clause in this version of Find: " + paramValuePair);
		}
		
		IDataReader reader = null;
		TList<EmailMessageDetail> rows = new TList<EmailMessageDetail>();
		
		try
		{
			if (transactionManager != null)
			{
				reader = Utility.ExecuteReader(transactionManager, commandWrapper);
			}
			else
			{
				reader = Utility.ExecuteReader(database, commandWrapper);
			}
			
			// Fill is given start and pageLength, so paging is done while reading rows on the
			// client, not by the procedure.
			SmartMassEmail.Data.Bases.EmailMessageDetailProviderBaseCore.Fill(reader, rows, start, pageLength);
			
			// The total row count comes from an optional second result set. If the procedure
			// returns none, count stays -1.
			if (reader.NextResult() && reader.Read())
			{
				// get row count
				count = reader.GetInt32(0);
			}
		}
		finally
		{
			if (reader != null) reader.Close();
		}
		
		return rows;
	} // End Find

	#endregion
	
	#region Get List
		
	/// <summary>
	/// Returns all rows from the EmailMessageDetail table.
	/// </summary>
	/// <param name="transactionManager">A <see cref="TransactionManager"/> object.</param>
	/// <param name="count">Out. The size of the total resultset if you were to do paging.</param>
	/// <returns>A <see cref="TList&lt;EmailMessageDetail&gt;"/> class.</returns>
	public override TList<EmailMessageDetail> GetAll(TransactionManager transactionManager, int start, int pageLength,out int count)
	{
		Database database = new SqlDatabase(_connectionString);
		DbCommand commandWrapper = StoredProcedureProvider.GetCommandWrapper(database, "dbo.EmailMessageDetail_Get_List", this._useStoredProcedure);
		
		IDataReader reader = null;
		TList<EmailMessageDetail> rows = new TList<EmailMessageDetail>();
		
		try
		{
			if (transactionManager != null)
			{
				reader = Utility.ExecuteReader(transactionManager, commandWrapper);
			}
			else
			{
				reader = Utility.ExecuteReader(database, commandWrapper);
			}
		
			SmartMassEmail.Data.Bases.EmailMessageDetailProviderBaseCore.Fill(reader, rows, start, pageLength);
			count = -1;
			
			if (reader.NextResult() && reader.Read())
			{
				// get row count
				count = reader.GetInt32(0);
			}
		}
		finally
		{
			if (reader != null) reader.Close();
		}
		
		return rows;
	} // End Get List
				
	#endregion
	
	#region GetPaged
	
	/// <summary>
	/// Gets a page of data from the EmailMessageDetail table.
	/// </summary>
	/// <remarks>
	/// This overload provides an efficient way to select a window of rows from the database, starting at a 
	/// particular row.  It also has the added benefit of returning the total size of the resultset.  
	/// </remarks>
	/// <param name="transactionManager">A <see cref="TransactionManager"/> object.</param>
	/// <param name="whereClause">The <see cref="System.String"/> optional WHERE (SQL) clause.</param>
	/// <param name="orderBy">The <see cref="System.String"/> optional ORDER BY (SQL) clause.</param>
	/// <param name="start">Row number of the first row to return.</param>
	/// <param name="pageLength">Number of rows to return.</param>
	/// <param name="count">Out. Number of records in the resultset.</param>
	/// <returns>A <see cref="TList&lt;EmailMessageDetail&gt;"/> class.</returns>
	public override TList<EmailMessageDetail> GetPaged(TransactionManager transactionManager, string whereClause, string orderBy, int start, int pageLength, out int count)
	{
		Database database = new SqlDatabase(_connectionString);
		DbCommand commandWrapper = StoredProcedureProvider.GetCommandWrapper(database, "dbo.EmailMessageDetail_GetPaged", this._useStoredProcedure);
		
		database.AddInParameter(commandWrapper, "@WhereClause", DbType.String, whereClause);
		database.AddInParameter(commandWrapper, "@OrderBy", DbType.String, orderBy);
		// start is passed as a page index, not a row offset, so its meaning differs from the start
		// argument of Find and GetAll.
		database.AddInParameter(commandWrapper, "@PageIndex", DbType.Int32, start);
		database.AddInParameter(commandWrapper, "@PageSize", DbType.Int32, pageLength);
		
		IDataReader reader = null;
		TList<EmailMessageDetail> rows = new TList<EmailMessageDetail>();
		
		try
		{
			if (transactionManager != null)
			{
				reader = Utility.ExecuteReader(transactionManager, commandWrapper);
			}
			else
			{
				reader = Utility.ExecuteReader(database, commandWrapper);
			}
			// Here the procedure pages on the server, so every row it returns is kept. count falls
			// back to the page size when no second result set is returned.
			SmartMassEmail.Data.Bases.EmailMessageDetailProviderBaseCore.Fill(reader, rows, 0, int.MaxValue);
			count = rows.Count;
			if (reader.NextResult() && reader.Read())
			{
				count =  reader.GetInt32(0);
			}
		}
		catch(Exception)
		{
			throw;
		}
		finally
		{
			if (reader != null) reader.Close();
		}
		return rows;
	}

	#endregion
    
    #region GetByEmailMessageID
	
	/// <summary>
	/// Gets rows from the datasource based on the EmailMessageID index.
	/// </summary>
	/// <param name="transactionManager">A <see cref="TransactionManager"/> object.</param>
	/// <param name="emailMessageID">Email Message Identifier. The foreign key reference to the <see cref="EmailMessage"/> this belongs to.</param>
	/// <param name="start">Gets or sets the index of the first row to select.</param>
	/// <param name="pageLength">Number of resulting rows in the set starting at a "Start".</param> 
    /// <param name="count">Out. The total number of rows (unrestricted by Start and pageLength)</param>
	/// <returns>Returns a typed collection of <c>EmailMessageDetail</c> instances.</returns>
	public override TList<EmailMessageDetail> GetByEmailMessageID(TransactionManager transactionManager, System.Guid emailMessageID, int start, int pageLength, out int count)
	{
		Database database = new SqlDatabase(_connectionString);
		DbCommand commandWrapper = StoredProcedureProvider.GetCommandWrapper(database, "dbo.EmailMessageDetail_GetByEmailMessageID", this._useStoredProcedure);
		
		database.AddInParameter(commandWrapper, "@EmailMessageID", DbType.Guid, emailMessageID);
		
		IDataReader reader = null;
		TList<EmailMessageDetail> rows = new TList<EmailMessageDetail>();
		
		try
		{
			if (transactionManager != null)
			{
				reader = Utility.ExecuteReader(transactionManager, commandWrapper);
			}
			else
			{
				reader = Utility.ExecuteReader(database, commandWrapper);
			}
			SmartMassEmail.Data.Bases.EmailMessageDetailProviderBaseCore.Fill(reader, rows, start, pageLength);
			count = -1;
			if (reader.NextResult() && reader.Read())
			{
				// get row count
				count = reader.GetInt32(0);
			}
		}
		finally
		{
			if (reader != null) reader.Close();
		}
		return rows;
	}

	#endregion
    
    #region GetByID
	
	/// <summary>
	/// Gets rows from the datasource based on the IX_EmailMessageDetail_ID index.
	/// </summary>
	/// <param name="transactionManager">A <see cref="TransactionManager"/> object.</param>
	/// <param name="id">Gets or sets the unique ID of the <see cref="EmailMessageDetail"/>.</param>
	/// <param name="start">Gets or sets the index of the first row to select.</param>
	/// <param name="pageLength">Number of resulting rows in the set starting at a "Start".</param> 
    /// <param name="count">Out. The total number of rows (unrestricted by Start and pageLength)</param>
	/// <returns>Returns an instance of the <see cref="EmailMessageDetail"/> class.</returns>
	public override EmailMessageDetail GetByID(TransactionManager transactionManager, System.Guid id, int start, int pageLength, out int count)
	{
		Database database = new SqlDatabase(_connectionString);
		DbCommand commandWrapper = StoredProcedureProvider.GetCommandWrapper(database, "dbo.EmailMessageDetail_GetByID", this._useStoredProcedure);
		
		database.AddInParameter(commandWrapper, "@ID", DbType.Guid, id);
		
		IDataReader reader = null;
		TList<EmailMessageDetail> rows = new TList<EmailMessageDetail>();
		
		try
		{
			if (transactionManager != null)
			{
				reader = Utility.ExecuteReader(transactionManager, commandWrapper);
			}
			else
			{
				reader = Utility.ExecuteReader(database, commandWrapper);
			}
			SmartMassEmail.Data.Bases.EmailMessageDetailProviderBaseCore.Fill(reader, rows, start, pageLength);
			count = -1;
			if (reader.NextResult() && reader.Read())
			{
				// get row count
				count = reader.GetInt32(0);
			}
		}
		finally
		{
			if (reader != null) reader.Close();
		}
		// The ID lookup must match at most one row: none gives null, and more than one throws
		// DataException.
		if (rows.Count == 1)
		{
			return rows[0];
		}
		else if (rows.Count == 0)
		{
			return null;
		}
		else
		{ 
			throw new DataException("Cannot find the unique instance of the class.");
		}
		
	}
	
	#endregion
		
	#endregion

	#region BulkInsert

		///<summary>
		/// Bulk inserts many <see cref="EmailMessageDetail"/> records.
		///</summary>
		/// <param name="transactionManager">A <see cref="TransactionManager"/> object.</param>
		/// <param name="entities">List of <c>EmailMessageDetail</c> entities</param>
		public override void BulkInsert(TransactionManager transactionManager, TList<EmailMessageDetail> entities)
		{
			SqlBulkCopy bulkCopy = null;
			
			// An open transaction manager makes the bulk copy join its connection and transaction,
			// so the rows commit or roll back with the rest of the unit of work. Otherwise the
			// copy opens its own connection from the connection string.
			if (transactionManager != null && transactionManager.IsOpen)
			{
				SqlConnection connection = transactionManager.TransactionObject.Connection as SqlConnection;
				SqlTransaction transaction = transactionManager.TransactionObject as SqlTransaction;
				bulkCopy = new SqlBulkCopy(connection, SqlBulkCopyOptions.CheckConstraints, transaction);
			}
			else
			{
				bulkCopy = new SqlBulkCopy(_connectionString, SqlBulkCopyOptions.CheckConstraints);
			}
			
			// The timeout is in seconds, so the copy may run for up to six minutes.
			bulkCopy.BulkCopyTimeout = 360;
			bulkCopy.DestinationTableName = "EmailMessageDetail";
			
			// Every column rejects null, so an Added entity with a null Name, BinaryData or
			// StringData makes NewRow assignment or Rows.Add throw before anything is written.
			DataTable dataTable = new DataTable();
			DataColumn idColumn = dataTable.Columns.Add("ID", typeof(System.Guid));
			idColumn.AllowDBNull = false;
			DataColumn changeStampColumn = dataTable.Columns.Add("ChangeStamp", typeof(System.DateTime));
			changeStampColumn.AllowDBNull = false;
			DataColumn isBinaryColumn = dataTable.Columns.Add("IsBinary", typeof(int));
			isBinaryColumn.AllowDBNull = false;
			DataColumn nameColumn = dataTable.Columns.Add("Name", typeof(string));
			nameColumn.AllowDBNull = false;
			DataColumn binaryDataColumn = dataTable.Columns.Add("BinaryData", typeof(byte[]));
			binaryDataColumn.AllowDBNull = false;
			DataColumn stringDataColumn = dataTable.Columns.Add("StringData", typeof(string));
			stringDataColumn.AllowDBNull = false;
			DataColumn emailMessageIDColumn = dataTable.Columns.Add("EmailMessageID", typeof(System.Guid));
			emailMessageIDColumn.AllowDBNull = false;
			
			// Mappings pair DataTable columns with table columns by name, so a renamed column must
			// change in the table definition, the mappings and the row fill together.
			bulkCopy.ColumnMappings.Add("ID", "ID");
			bulkCopy.ColumnMappings.Add("ChangeStamp", "ChangeStamp");
			bulkCopy.ColumnMappings.Add("IsBinary", "IsBinary");
			bulkCopy.ColumnMappings.Add("Name", "Name");
			bulkCopy.ColumnMappings.Add("BinaryData", "BinaryData");
			bulkCopy.ColumnMappings.Add("StringData", "StringData");
			bulkCopy.ColumnMappings.Add("EmailMessageID", "EmailMessageID");
			
			foreach (EmailMessageDetail entity in entities)
			{
				// Only entities in the Added state are copied, and the second loop accepts changes
				// on that same set only after WriteToServer succeeds. If the copy throws, those
				// entities stay Added.
				if (entity.EntityState != EntityState.Added)
					continue;
				
				DataRow row = dataTable.NewRow();
				row["ID"] = entity.ID;
				row["ChangeStamp"] = entity.ChangeStamp;
				row["IsBinary"] = entity.IsBinary;
				row["Name"] = entity.Name;
				row["BinaryData"] = entity.BinaryData;
				row["StringData"] = entity.StringData;
				row["EmailMessageID"] = entity.EmailMessageID;
				dataTable.Rows.Add(row);
			}
			
			try
			{
				bulkCopy.WriteToServer(dataTable);
			}
			finally
			{
				bulkCopy.Close();
			}
			
			foreach (EmailMessageDetail entity in entities)
			{
				if (entity.EntityState != EntityState.Added)
					continue;
				
				entity.AcceptChanges();
			}
		}

		#endregion

	#region Save

	///<summary>
	/// Saves (inserts/updates/deletes) all <see cref="EmailMessageDetail"/> records using the SqlClient Provider.
	/// </summary>
    /// <param name="transactionManager">A <see cref="TransactionManager"/> object.</param>
	/// <param name="entity">The <c>EmailMessageDetail</c> entity.</param>
	/// <returns>Returns true if save was successful, otherwise false.</returns>
	public override bool Insert(TransactionManager transactionManager, EmailMessageDetail entity)
	{
		Database database = new SqlDatabase(_connectionString);
		DbCommand commandWrapper = StoredProcedureProvider.GetCommandWrapper(database, "dbo.EmailMessageDetail_Insert", this._useStoredProcedure);
		
		database.AddInParameter(commandWrapper, "@ID", DbType.Guid, entity.ID);
		database.AddInParameter(commandWrapper, "@ChangeStamp", DbType.DateTime, entity.ChangeStamp);
		database.AddInParameter(commandWrapper, "@IsBinary", DbType.Int32, entity.IsBinary);
		database.AddInParameter(commandWrapper, "@Name", DbType.AnsiString, entity.Name);
		database.AddInParameter(commandWrapper, "@BinaryData", DbType.Binary, entity.BinaryData);
		database.AddInParameter(commandWrapper, "@StringData", DbType.AnsiString, entity.StringData);
		database.AddInParameter(commandWrapper, "@EmailMessageID", DbType.Guid, entity.EmailMessageID);
		
		int results = 0;
		
		if (transactionManager != null)
		results = Utility.ExecuteNonQuery(transactionManager, commandWrapper);     
		else
		results = Utility.ExecuteNonQuery(database, commandWrapper);            
              
		// OriginalID is reset to the current ID so that a later Update finds the row by its stored
		// key. AcceptChanges runs even when the procedure reported zero rows affected.
		entity.OriginalID = entity.ID;
		entity.AcceptChanges();
		
		// The result is true for any non-zero rows-affected count.
		return Convert.ToBoolean(results);
	}
	
	///<summary>
	/// Saves (inserts/updates/deletes) all <see cref="EmailMessageDetail"/> records using the SqlClient Provider.
	/// </summary>
    /// <param name="transactionManager">A <see cref="TransactionManager"/> object.</param>
	/// <param name="entity">The <c>EmailMessageDetail</c> entity.</param>
	/// <returns>Returns true if save was successful, otherwise false.</returns>
	public override bool Update(TransactionManager transactionManager, EmailMessageDetail entity)
	{
		Database database = new SqlDatabase(_connectionString);
		DbCommand commandWrapper = StoredProcedureProvider.GetCommandWrapper(database, "dbo.EmailMessageDetail_Update", this._useStoredProcedure);
		
		
		database.AddInParameter(commandWrapper, "@ID", DbType.Guid, entity.ID);
		// OriginalID locates the existing row and ID holds its new value, which lets an update
		// change the primary key.
		database.AddInParameter(commandWrapper, "@OriginalID", DbType.Guid, entity.OriginalID);
		database.AddInParameter(commandWrapper, "@ChangeStamp", DbType.DateTime, entity.ChangeStamp);
		database.AddInParameter(commandWrapper, "@IsBinary", DbType.Int32, entity.IsBinary);
		database.AddInParameter(commandWrapper, "@Name", DbType.AnsiString, entity.Name);
		database.AddInParameter(commandWrapper, "@BinaryData", DbType.Binary, entity.BinaryData);
		database.AddInParameter(commandWrapper, "@StringData", DbType.AnsiString, entity.StringData);
		database.AddInParameter(commandWrapper, "@EmailMessageID", DbType.Guid, entity.EmailMessageID);
		
		int results = 0;
		
		if (transactionManager != null)
		results = Utility.ExecuteNonQuery(transactionManager, commandWrapper);     
		else
		results = Utility.ExecuteNonQuery(database, commandWrapper);            
              
		
		if(DataRepository.Provider.EnableEntityTracking)
		{
			// Tracking stops under the entity's existing key before OriginalID is reset, because
			// that key may come from the previous ID.
			EntityManager.StopTracking(entity.EntityTrackingKey);
		}
		
		entity.OriginalID = entity.ID;
		entity.AcceptChanges();
		
		return Convert.ToBoolean(results);
		
		}

	#endregion
	} // End Class

	#region EmailMessageDetailProvider

	/// <summary>
	/// This class is the SqlClient implementation of the <see cref="EmailMessageDetailProvider"/> class.
	/// It exposes all methods necessary to perform actions against a SQL Server data store.
	/// </summary>
	[CLSCompliant(true)]
	[DataObject]
	public class SqlEmailMessageDetailProvider : SqlEmailMessageDetailProviderBase
	{
        #region Construtors
	
		/// <summary>
		/// Initializes a new instance of the <see cref="SqlEmailMessageDetailProvider"/> class.
		/// </summary>
		/// <param name="connectionString">The connection string.</param>
		/// <param name="useStoredProcedure">Use Stored Procedure</param>
		/// <param name="providerInvariantName">Provider Invariant Name</param>
		public SqlEmailMessageDetailProvider(string connectionString, bool useStoredProcedure, string providerInvariantName) : base(connectionString, useStoredProcedure, providerInvariantName)
		{
		}

        #endregion
    } // End class
	
	#endregion
}
