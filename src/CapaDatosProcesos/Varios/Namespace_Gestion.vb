Imports CapaDatos
Imports BrabeRo

Namespace Varios


End Namespace
