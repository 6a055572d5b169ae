/*
 * Byte codes for scripting commands and events, plus an interface that exposes a HermesLua
 * instance through a read-only Lua property.
 */
using GALVONIA.WelraNor.Hermes.Database;
using GALVONIA.WelraNor.Hermes.Messaging;
using GALVONIA.WelraNor.Hermes.Maintenance;
using GALVONIA.WelraNor.Hermes.Systemtest;

namespace GALVONIA.WelraNor.Hermes.Perform
{
  enum ScriptingCommand : byte
  {
    SEND_DATA_TO_HERMES_LUA = 1,
    DONT_USE = 2,
    TURN_OFF_SCRIPTING = 3
  }

  enum ScriptingEvent : byte
  {
    DATA_FROM_HERMES_LUA = 1
  }

  interface IScripting
  {
    HermesLua Lua
    {
      get;
    }
  }
}
