using System;
namespace SmartMassEmail.Entities.Validation{
    /// <summary>
    /// A delegate EventHandler used to wire event to a validation rule
    /// </summary>
    public delegate bool ValidationRuleHandler(Object target, ValidationRuleArgs e);
}
