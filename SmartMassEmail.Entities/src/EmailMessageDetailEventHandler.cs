using System;
namespace SmartMassEmail.Entities{
    /// <summary>
    /// A delegate EventHandler used to wire events from the <see cref="EmailMessageDetailCollection"/> object.
    /// </summary>
    public delegate void EmailMessageDetailEventHandler(object sender, EmailMessageDetailEventArgs e);
}
