using System;

namespace C1.Win
{
	[AttributeUsage(AttributeTargets.Assembly, Inherited  = false, AllowMultiple = false)]
	internal class C1ProductInfoAttribute : Attribute
	{
		private string _productCode;
		private string _productGUID;
		private bool _alwaysDesignTime;

		public C1ProductInfoAttribute(string productCode, string productGUID)
		{
			_productCode = productCode;
			_productGUID = productGUID;
		}
		public C1ProductInfoAttribute(string productCode, string productGUID, bool alwaysDesignTime) : this(productCode, productGUID)
		{
			_alwaysDesignTime = alwaysDesignTime;
		}
		internal string ProductCode
		{
			get { return _productCode; }
		}
		internal string ProductGUID
		{
			get { return _productGUID; }
		}
		internal bool AlwaysDesignTime
		{
			get { return _alwaysDesignTime; }
		}
	}

	[AttributeUsage(AttributeTargets.Assembly, Inherited  = false, AllowMultiple = false)]
	internal class C1StudioKeyAttribute : Attribute
	{
		private string[] _studioGUIDs;
		internal bool has21B11D57;
		internal bool has08F7D405;
		internal bool has5C114645;
		/// <summary>
		/// Determines if the given GUID is one of the supported C1Studio versions.
		/// </summary>
		internal static bool sguidCheck(string studioGUID)
		{
			return ((studioGUID != null) && 
				((studioGUID.Equals("21B11D57-9478-420e-A2B2-4C6AAEF98E46")) ||
				(studioGUID.Equals("08F7D405-7096-4b5f-A288-F749B8C83E6A")) ||
				(studioGUID.Equals("5C114645-719C-4545-891F-1DE9152952A4")) 
				));
		}
		internal bool guidCheck()
		{
			foreach (string studioGUID in _studioGUIDs)
			{
				if (sguidCheck(studioGUID)) return true;
			}
			return false;
		}
		private bool paramCheck(string studioGUID)
		{
			return (studioGUID.Length == 0) || sguidCheck(studioGUID);
		}
		/// <summary>
		/// Splits the given GUID or delimited GUIDs and sets a flag for each known one.
		/// </summary>
		public C1StudioKeyAttribute(string studioGUIDs)
		{
			if (studioGUIDs != null)
			{
				_studioGUIDs = studioGUIDs.Split(new char[] {',',' ',';'});
				foreach (string studioGUID in _studioGUIDs)
				{
					if (studioGUID.Equals("21B11D57-9478-420e-A2B2-4C6AAEF98E46"))
						has21B11D57 = true;
					else if (studioGUID.Equals("08F7D405-7096-4b5f-A288-F749B8C83E6A"))
						has08F7D405 = true;
					else if (studioGUID.Equals("5C114645-719C-4545-891F-1DE9152952A4"))
						has5C114645 = true;
				}
			}
		}
		internal string StudioGUID
		{
			get { 
				if( _studioGUIDs == null )
					return null;

				return _studioGUIDs[0]; 
			}
		}
		internal string[] StudioGUIDs
		{
			get { 
				return (string[])_studioGUIDs.Clone();
			}
		}
	}

	[AttributeUsage(AttributeTargets.Assembly, Inherited  = false, AllowMultiple = false)]
	internal class C1ProductSupportAttribute : Attribute
	{
		private string _supportURL;
		private string _newsgroupURL;
		private string _updatesURL;
		/// <summary>
		/// A null link is stored as an empty string.
		/// </summary>
		public C1ProductSupportAttribute(string supportURL, string newsgroupURL, string updatesURL)
		{
			if (supportURL != null)
				_supportURL = supportURL;
			else _supportURL = "";
			if (newsgroupURL != null)
				_newsgroupURL = newsgroupURL;
			else _newsgroupURL = "";
			if (updatesURL != null)
				_updatesURL = updatesURL;
			else _updatesURL = "";
		}
		internal string SupportURL { get { return _supportURL; } }
		internal string NewsgroupURL { get { return _newsgroupURL; } }
		internal string UpdatesURL { get { return _updatesURL; } }
	}
}
