Namespace Breeze.Common.Logging
End Namespace
