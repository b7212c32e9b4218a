using System;
using System.Text;
using System.ComponentModel;
using System.Globalization;
using System.Reflection;
using System.Windows.Forms;
using Microsoft.Win32;

[assembly: AssemblyVersion("2.0.20083.66")]
namespace C1.Win
{
  #region ** LicenseReminder

  /// <summary>
  /// Schedules reminders in the specified assembly.
  /// </summary>
  internal class LicenseReminder
  {
    #region ** public

    /// <summary>
    /// Shows reminder information, if need and allowed,
    /// </summary>
    public static void ShowReminderIfDue(
      LicenseContext context, Type type, object value)
    {
      const string suppressValue = @"SuppressAllReminders";
      const string suppressGuid = @"c6b9ca61-cf7f-4dfc-83d4-b70a24566db5";
      const string reminderMark = @"veltenor.license.reminder";

      if ( CheckForDesignLicense(context) )
      {
        var executedAsm     = Assembly.GetExecutingAssembly();
        // Splitting the full assembly name on ',' and '=' puts the version text at index 2, e.g.
        // "Name, Version=2.0.20083.66, ..." yields "2.0.20083.66".
        string executedMark = executedAsm.FullName.Split(new char[] { ',', '=' })[2];
        var attrs           = Attribute.GetCustomAttribute(executedAsm,    
          typeof(C1ProductInfoAttribute)) as C1ProductInfoAttribute;
        string productCode  = attrs.ProductCode;
        string productGuid  = attrs.ProductGUID;

        // Check the product only once per process
        if ( string.IsInterned(productCode + productGuid + reminderMark) != null )
          return;

        // Is there value in "" reg key?
        string regSuppress = null;

        // The unnamed value of this key holds the last reminder date. Each product code names a
        // value holding the last version that was seen.
        RegistryKey rk = Registry.CurrentUser.CreateSubKey(@"Software\VelteNor\CtrlUsage");
        if ( rk != null )
        {
          regSuppress = ReadRegistryValue(rk, "");
          // check version info
          bool changed = true;

          // An empty key leaves changed true, so the current version is written on first use.
          if ( rk.ValueCount > 0 )
          {
            string ver = ReadRegistryValue(rk, productCode);
            // A stored version shorter than seven characters counts as missing and is overwritten.
            changed = ver == null || ver.Length < 7;
            if ( !changed)
            {
              try
              {
                // The version is treated as changed if any single component of the running build
                // is greater. A stored value that cannot be parsed also counts as changed.
                var aVersion = new Version(ver);
                var bVersion = new Version(executedMark);
                changed = bVersion.Major > aVersion.Major
                        || bVersion.Minor > aVersion.Minor
                        || bVersion.Build > aVersion.Build
                        || bVersion.Revision > aVersion.Revision;
              }
              catch { changed = true; }
            }
          }

          // write info about product version, if changed
          if ( changed )
          {
            WriteRegistryValue(rk, productCode, executedMark);
          }
          rk.Close();
        }

        // The product flag is set only after the version record is written, so a failed registry
        // step does not block the check for the rest of the process.
        string.Intern(productCode + productGuid + reminderMark);
        
        // Suppress future reminders, if set in regisry
        if ( string.IsInterned(reminderMark + suppressGuid) != null ||
             regSuppress == suppressValue ) 
          return;
        

        // Get current date/time
        DateTime dateTime      = DateTime.UtcNow;
        // MaxValue marks "no valid stored date". With this value the current date is saved at the
        // end even when no dialog was shown.
        DateTime regDateTime   = DateTime.MaxValue;
        bool needToShowMsg     = false;

        // Inspect registry writable dates
        // Is there any records?
        if ( (regSuppress != null) && (regSuppress.Length > 0) )
        {
          // Is it valid number format?
          long regDate = 0;          
          // If the stored text is not a number, no reminder is shown and regDateTime stays
          // MaxValue, so the stored date is replaced with the current time.
          if ( Int64.TryParse(regSuppress, out regDate) )
          {
            // The value was written by SaveUsageTime as DateTime.ToBinary, so FromBinary restores
            // it.
            regDateTime = DateTime.FromBinary(regDate);
            var timeSpan = dateTime.Subtract(regDateTime);
            needToShowMsg = timeSpan > GetReminderInterval();
          }
        }
        else
        {
          // No date found in reg key, check build number.
          try 
          {
            var versInfo = new Version(executedMark);
            int revision = versInfo.Build;

            // The build number encodes a year and a month index. For build 20083, span is 2008 and
            // revision becomes 20083 - 20080 - 1 = 2, then 4 * 2 + 1 = 9, giving 1 September 2008.
            var span = revision / 10;              // get version date
            revision -= 10 * span + 1;
            revision = 4 * revision + 1;
            // A build whose last digit is 0 or ends past month 12 throws here. The catch then
            // forces the reminder to show.
            var lastUsedDate = new DateTime(span, revision, 1, 0, 0, 0);

            var timeSpan = dateTime.Subtract(lastUsedDate);
            needToShowMsg = timeSpan > GetReminderInterval();
          }
          catch { needToShowMsg = true; }
        }


        // show reminder form and have an option to postpone it
        var suppressReminder = false;
        if ( needToShowMsg )
        {
          var res = BuildUsageReport();
          var reminderForm = new ReminderForm(res);

          // Cancel means the user postponed the reminder.
          var suppressRes = reminderForm.ShowDialog();
          suppressReminder = 
            suppressRes == DialogResult.Cancel;
        }


        // Store current date in Reg. If reminder was already shown recently,
        // then keep old date and, perhaps move it a bit back, if to be supressed
        //
        if ( regDateTime == DateTime.MaxValue || needToShowMsg )
        {
          // The saved time is moved back by two thirds of the interval when the reminder is
          // postponed, so it falls due again after one third. With a 30 day interval the saved
          // date is 20 days ago, and the reminder returns in about 10 days.
          regDateTime = dateTime;
          if ( suppressReminder )
          {
            var timeSpan = TimeSpan.FromTicks(
              GetReminderInterval().Ticks / 3 * 2);
            regDateTime = regDateTime.Subtract(timeSpan);
          }

          SaveUsageTime(regDateTime);
        }

        // This flag makes the check at the suppress test return early for every later call in this
        // process, so the dialog appears at most once per process.
        string.Intern(reminderMark + suppressGuid);
      }
    }
    #endregion

    #region ** Time Span, local, static
    /// <summary>
    /// Loaded lazily from C1ReminderAttribute, falling back to DefDays when the attribute is
    /// absent. TimeSpan.Zero means "not loaded yet", so setting Zero through SetReminderInterval
    /// makes the next call reload the attribute value.
    /// </summary>
    public static TimeSpan GetReminderInterval()
    {
      lock ( typeof(LicenseChecker) )
      {
        if ( __ReminderDays == TimeSpan.Zero )
        {
          // Read out reminder attribute info
          var attr = Attribute.GetCustomAttribute(Assembly.GetExecutingAssembly(), typeof(C1ReminderAttribute))
            as C1ReminderAttribute;
          if ( attr != null )
          {
            __ReminderDays = new TimeSpan(attr.Days, 0, 0, 0);
          }
          else
          {
            __ReminderDays = new TimeSpan(C1ReminderAttribute.DefDays, 0, 0, 0);
          }
        }
      }

      return __ReminderDays;
    }

    public static void SetReminderInterval(TimeSpan value)
    {
      __ReminderDays = value;
    }

    private static TimeSpan __ReminderDays = TimeSpan.Zero;
    #endregion

    #region ** registry support

    // return writen value
    public static string ReadRegistryValue(RegistryKey regKey, string regNameValue)
    {
      string regValue = null;

      // Only string-kind values are read. A missing value or any other kind returns null.
      var rv = regKey.GetValue(regNameValue);
      if ( (rv != null) && (regKey.GetValueKind(regNameValue) == RegistryValueKind.String) )
      {
        var tmpRegValue = rv as string;

        // Only non-empty text whose length is a multiple of 4 is tried as Base64. Other text is
        // returned unchanged, and text that fails to decode returns null.
        if ( !string.IsNullOrEmpty(tmpRegValue)             // multiple of 4
          && tmpRegValue.Length % 4 == 0 ) 
          
        {
          // Is there base64 encoded text?
          try
          {
            var bytes = Convert.FromBase64String(tmpRegValue);
            tmpRegValue = Encoding.ASCII.GetString(bytes);
          }
          catch
          {
            tmpRegValue = null;
          }
        }
        regValue = tmpRegValue;
      }
      return regValue;
    }

    public static bool WriteRegistryValue(RegistryKey regKey, string regNameValue, string regValue)
    {
      bool res = false;
      try
      {
        // Values are stored as Base64 of their ASCII bytes, matching ReadRegistryValue. Any
        // failure is swallowed and reported only through the false result.
        var rv = Encoding.ASCII.GetBytes(regValue);
        var ss = Convert.ToBase64String(rv);
        regKey.SetValue(regNameValue,
          ss, RegistryValueKind.String);
        res = true;
      }
      catch
      { }

      return res;
    }

    // Show reminder only in an interactive designer.
    private static bool CheckForDesignLicense(LicenseContext ctx)
    {
      // The design-time context is recognised by its type name text, not by its type.
      // Non-interactive processes never count, so builds and services never see the dialog.
      string hostStr = ctx.ToString();
      bool res = hostStr.IndexOf("HostDesigntimeLicenseContext",
        StringComparison.OrdinalIgnoreCase) >= 0;
      if (!res)
      {
        res = hostStr.IndexOf("WebFormsDesigntimeLicenseContext",
          StringComparison.OrdinalIgnoreCase) >= 0;
      }

      if (res && !Environment.UserInteractive)
        res = false;
      return res;
    }

    public static void SaveUsageTime(DateTime dateTime)
    {
      RegistryKey rk = 
        Registry.CurrentUser.CreateSubKey(@"Software\VelteNor\CtrlUsage");
      if ( rk != null )
      {
        // Stored through WriteRegistryValue, so the number is Base64-encoded like the version
        // values.
        var regValue = dateTime.ToBinary().ToString();
        WriteRegistryValue(rk, "", regValue);
        rk.Close();
      }
    }

    public static string BuildUsageReport()
    {
      string res = null;
      RegistryKey rk = Registry.CurrentUser.OpenSubKey(@"Software\VelteNor\CtrlUsage");
      if ( rk != null )
      {
        var regValueNames = rk.GetValueNames();
        var sb = new StringBuilder();
        // Only value names of exactly two characters, or null, go into the report. The report
        // format is "name,value;name,value", returned as Base64 of the ASCII text, or null when
        // nothing matched.
        foreach ( var regValueName in regValueNames)
          if ( regValueName == null || regValueName.Length == 2 )
          {
            var regInfo = ReadRegistryValue(rk, regValueName);
            if ( regInfo != null )
            {
              if ( sb.Length > 0 )
                sb.Append(";");
              sb.Append(regValueName + "," + regInfo);
            }
          }
        
        rk.Close();
        
        if ( sb.Length > 0 )
        {
          var bytes = Encoding.ASCII.GetBytes(sb.ToString());
          res = Convert.ToBase64String(bytes);
        }
      }
      return res;
    }
    #endregion
  }
  #endregion


  #region ** ReminderLicenseProvider

  /// <summary>
  /// License provider that delegates license validation to the license checker.
  /// </summary>
  internal class ReminderLicenseProvider : LicenseProvider
  {
    /// <summary>
    /// Returns the license for the specified type and instance.
    /// </summary>
    /// <param name="context"></param>
    /// <param name="type"></param>
    /// <param name="obj"></param>
    /// <param name="fAllowExceptions"></param>
    /// <returns></returns>
    public override License GetLicense(
      LicenseContext context,
      Type type,
      object obj,
      bool fAllowExceptions)
    {
      var asmExe = Assembly.GetExecutingAssembly();
      return LicenseChecker.ct(
        asmExe,
        LicenseManager.CurrentContext,
        type,
        obj,
        null);
    }

    /// <summary>
    /// Return a runtime license for the executing assembly.
    /// </summary>
    /// <param name="productCode"></param>
    /// <returns></returns>
    internal static RuntimeLicense CreateAssemblyLicense(string productCode)
    {
      var asmExe                  = Assembly.GetExecutingAssembly();
      var productAttr             = Attribute.GetCustomAttribute(
        asmExe, typeof(C1ProductInfoAttribute)) as C1ProductInfoAttribute;

      bool IsValidated =
        LicenseChecker.ct(
        asmExe,
        LicenseManager.CurrentContext,
        productAttr);

      var lc = LicenseChecker.ct(
        productCode,
        asmExe,
        null,
        IsValidated);
      
      lc.i = 
        !IsValidated && Assembly.GetEntryAssembly() == null;

      return lc;
    }

    /// <summary>
    /// Return a runtime license for the specified type and instance.
    /// </summary>
    /// <param name="type"></param>
    /// <param name="obj"></param>
    /// <returns></returns>
    internal static RuntimeLicense CreateLicenseFor(
      Type type,
      object obj)
    {
      return LicenseChecker.ct(type, obj, null);
    }

    /// <summary>
    /// Return a runtime license for the specified type, instance and product code.
    /// </summary>
    /// <param name="type"></param>
    /// <param name="obj"></param>
    /// <param name="productCode"></param>
    /// <returns></returns>
    internal static RuntimeLicense CreateLicenseWithKey(
      Type type,
      object obj,
      string productCode)
    {
      return LicenseChecker.ct(type, obj, productCode);
    }

    internal static void ValidateLicense(object obj)
    {
      LicenseChecker.ct(obj);
    }

    /// <summary>
    /// Calculated string value for productCode using control's
    /// coordinates
    /// </summary>
    /// <param name="productCode"></param>
    /// <param name="control"></param>
    /// <returns></returns>
    internal static string EncodeLayoutKey(string productCode, Control control)
    {
      // A null argument yields an empty string, not an exception.
      if ( productCode == null || control == null )
        return "";


      //Define the XOR key/encryption seed based on control's location and size
      long xorKey = control.Size.Height;
      // The size and location are packed into one number, 8 bits per field, but only the low 32
      // bits survive the loop below as eight 4-bit nibbles. Each key byte is therefore 0 to 15.
      xorKey = xorKey * 256 + control.Location.Y;
      xorKey = xorKey * 256 + control.Size.Width;
      xorKey = xorKey * 256 + control.Location.X;
      var xorKeyBuffer = (byte[])
        Array.CreateInstance(typeof(byte), 8);
      for ( int i = 0; i < 8; i++ )
      {
        xorKeyBuffer[i] = (byte)(xorKey & 15);
        xorKey = xorKey / 16;
      }

      //xor each char with an alternating key and convert into base64 string
      var bv = (byte[])
        Array.CreateInstance(typeof(byte), productCode.Length * 2);
      int ib = 0;
      for ( int i = 0; i < productCode.Length; i++ )
      {
        // Each UTF-16 character becomes two bytes, low byte then high byte, each XORed with the
        // next key byte in turn. A code of length n gives 2n bytes.
        bv[ib] = (byte)((productCode[i] & 255) ^ xorKeyBuffer[ib % 8]);
        ib++;
        bv[ib] = (byte)((productCode[i] >> 8) ^ xorKeyBuffer[ib % 8]);
        ib++;
      }
      
      return Convert.ToBase64String(bv);
    }
  }
  #endregion


  #region ** LicenseKeyStore

  /// <summary>
  /// Holds a managed registry key and its subkey names.
  /// </summary>
  internal class LicenseKeyStore : IDisposable
  {
    #region ** fields
    // Number of adjacent keys to search
    private int _numOfTickDigits;

    // Holds string array of subkey names in the current registry key.
    private string[] _subKeys;

    private RegistryKey _registry;

    // flag that dispose of the object shoul dispose the internal object too
    private bool _disposeObject = false;
    #endregion

    #region ** static members
    // Registry root key location
    private static RegistryKey _GetSchedulerRootKey(bool writable)
    {
      return Registry.ClassesRoot.OpenSubKey("Licenses", writable);
    }
    #endregion

    #region ** public members

    /// <summary>
    /// Computes a modified key by shifting its first eight hex digits by the specified amount.
    /// </summary>
    /// <param name="key"></param>
    /// <param name="shift"></param>
    /// <returns></returns>
    public static string AdjustKeyName(string key, int shift)
    {
      if (shift != 0)
      {
        // The key must have at least eight characters, or Substring throws. Only a leading part
        // that parses as hex is shifted. Otherwise the key is returned unchanged.
        string hexKey = key.Substring(0, 8);
        uint result = 0;
        // This guard keeps the shifted value within uint range.
        if (uint.TryParse(hexKey, NumberStyles.AllowHexSpecifier, null, out result)
          &&
            (0xffffffff - shift) >= result
          )
        {
          if (shift >= 0)
            result += (uint)shift;
          else
            result -= (uint)shift;

          // X8 keeps the eight-digit, upper-case width so the shifted name still lines up with the
          // rest of the key.
          key = result.ToString("X8") + key.Substring(8);
        }
      }
      return key;
    }

    /// <summary>
    /// Constructor takes key value and search depth.
    /// </summary>
    public LicenseKeyStore(RegistryKey regKey, int digits)
    {
      _Init(regKey, digits); 
    }

    /// <summary>
    /// Constructor opens the root key and takes the search depth.
    /// </summary>
    public LicenseKeyStore(int digits)
    {
      var regKey = _GetSchedulerRootKey(false);
      // Only a key opened by this class is closed on Close or Dispose. A key passed in by the
      // caller stays owned by the caller.
      _disposeObject = true;
      _Init(regKey, digits);
    }
 
    /// <summary>
    /// Sets the subkeys after the object construction.
    /// </summary>
    /// <param name="regKey"></param>
    private void _Init(RegistryKey regKey, int digits)
    {
      // digits is the highest shift tried. The key array always has digits + 1 entries.
      _numOfTickDigits = digits;
      _registry        = regKey;
      _SetSubkeys();
    }

    /// <summary>
    /// Sets the subkeys after the object construction.
    /// </summary>
    private void _SetSubkeys()
    {
      if (_registry != null)
        _subKeys = _registry.GetSubKeyNames();
    }

    /// <summary>
    /// Returns whether the registry key is valid and whether its subkeys were read.
    /// </summary>
    public bool IsLoaded
    {
      get
      {
        return _registry != null && _subKeys != null;
      }
    }

    /// <summary>
    /// Dispose of the managed object.
    /// </summary>
    public void Dispose()
    {
      Close();
    }

    /// <summary>
    /// Dispose of the managed object.
    /// </summary>
    public void Close()
    {
      if (_registry != null && this._disposeObject)
      {
        _registry.Close();
        _registry = null;
        _disposeObject = false;
      }
    }

    /// <summary>
    /// Creates a key array consisting of the key and $"_numOfTickDigits" shifted keys.
    /// </summary>
    /// <returns></returns>
    private string[] _InitializeKeyDepth(
      string keyValue)
    {
      string[] keyDepth = new string[_numOfTickDigits + 1];
      keyDepth[0] = keyValue;
      // Shift 0 returns the key unchanged, so keys[0] stays the original key. Keys then run in
      // ascending order of the first eight hex digits.
      for ( int i = 0; i <= _numOfTickDigits; i++ )
      {
        keyDepth[i] = AdjustKeyName( keyValue, i );
      }
      return keyDepth;
    }

    /// <summary>
    /// Returns indices of maximum and minimum subkeys using key array.
    /// </summary>
    /// <returns></returns>
    private bool _GetExtremeSuperSubKeyIndices(string[] keys, out int iMinKey, out int iMaxKey)
    {
      iMinKey = int.MaxValue;
      iMaxKey = int.MinValue;

      // This finds the index window of subkeys from the first one not below keys[0] up to the
      // first one at or above the largest shifted key. The window is meaningful only if the subkey
      // names are in ascending order. The result is false when no subkey reaches keys[0].
      for ( int i = 0; i < _subKeys.Length; i++ )
      {
        string s = _subKeys[i];
        if ( iMinKey > i )
        {
          if ( string.Compare( s, keys[0], StringComparison.OrdinalIgnoreCase )
            < 0 )
            continue;

          iMinKey = i;
        }

        iMaxKey = i;
        if ( string.Compare( s, keys[_numOfTickDigits], StringComparison.OrdinalIgnoreCase )
          >= 0 )
          break;

      }

      return iMinKey != int.MaxValue && iMaxKey != int.MinValue;
    }

    /// <summary>
    /// Opens the first subkey that matches the key or one of its shifted keys.
    /// </summary>
    /// <param name="keyValue"></param>
    /// <returns></returns>
    public RegistryKey OpenMatchingKey(string keyValue)
    {
      string[] keys = _InitializeKeyDepth(keyValue);
      int minKey = 0, maxKey;
      if ( _GetExtremeSuperSubKeyIndices(keys, out minKey, out maxKey) )
      {
        // The largest shift is tried first, so a match on a higher shifted key wins over the plain
        // key.
        for ( int i = _numOfTickDigits; i >= 0; i-- )
        {
          string key1 = keys[i];
          for ( int j = maxKey; j >= minKey; j-- )
          {
            string key2 = _subKeys[j];
            if ( string.Compare( key1, key2, StringComparison.OrdinalIgnoreCase ) == 0)
            {
              var rk = _registry.OpenSubKey(key1);
              return rk;
            }
          }
        }
      }
      return null;
    }

    /// <summary>
    /// Deletes the subkeys that match the key or one of its shifted keys.
    /// </summary>
    /// <param name="keyValue">Key to delete</param>
    /// <returns>true if all ok, otherwise false</returns>
    public bool DeleteMatchingKeys(string keyValue)
    {
      bool resultStatus = true;

      string[] keys   = _InitializeKeyDepth(keyValue);
      int iMinKey     = 0, iMaxKey;

      if ( _GetExtremeSuperSubKeyIndices( keys, out iMinKey, out iMaxKey ) )
      {
        RegistryKey rk = null;
        for ( int i = _numOfTickDigits; i >= 0; i-- )
        {
          string sKeyValue1 = keys[i];
          for ( int j = iMaxKey; j >= iMinKey; j-- )
          {
            string key2 = _subKeys[j];
            if ( string.Compare( sKeyValue1, key2, StringComparison.OrdinalIgnoreCase )
              == 0 )
            {
              // The root is opened writable only once a match is found. Failure to open it returns
              // false at once, without deleting anything.
              if (rk == null)
              {
                try
                {
                  rk = _GetSchedulerRootKey(true);
                }
                catch
                {
                  rk           = null;
                }
                if (rk == null)
                  return false;
              }
              try
              {
                rk.DeleteSubKeyTree(key2);
              }
              catch { resultStatus = false; }
            }
          }
        }

        if ( rk != null )
        {
          rk.Close();
          // The subkey list is reloaded after deletion so later lookups do not see removed names.
          _SetSubkeys();
        }
      }
      return resultStatus;
    }
    #endregion



  }
  #endregion

}
