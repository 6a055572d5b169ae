Namespace Varios


End Namespace
