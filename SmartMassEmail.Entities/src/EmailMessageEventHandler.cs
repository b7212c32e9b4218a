using System;
namespace SmartMassEmail.Entities{
    /// <summary>
    /// A delegate EventHandler used to wire events from the <see cref="EmailMessageCollection"/> object.
    /// </summary>
    public delegate void EmailMessageEventHandler(object sender, EmailMessageEventArgs e);
}
