/*
 * Root validators: the one-argument form is a NodeClass over TClass, named after the type, with no
 * parent or accessor; the two-argument form only adds the rule that TParent derives from TClass.
 */
using System.Linq.Expressions;

namespace VellaLio.Infrastructure.Validation {

  public class ClassValidator<TClass> : NodeClass<TClass, TClass> where TClass : class {
    public ClassValidator() : base(typeof(TClass).Name, parent: null, accessor: null, isRoot: true) { }
  }

  public class ClassValidator<TParent, TClass>
    : ClassValidator<TParent>
    where TParent : class, TClass
    where TClass : class {

    public ClassValidator() { }
  }
}
