Imports BrabeRo

Namespace Tpv.tpvWeb


End Namespace
