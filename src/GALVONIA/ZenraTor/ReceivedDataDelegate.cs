/*
 * Signature of Win32DataExchange's OnReceivedData event, which carries each XML package string to
 * the host.
 */
namespace ZenraTor
{
  public delegate void ReceivedDataDelegate(string strData);
}
