using System;

namespace Priralor.Connection
{
    /// <summary>
    /// Providerインスタンスを作成する
    /// </summary>
    public class ProviderFactory
    {
        public static IProvider CreateProvider(string argProviderType)
        {
            try
            {
                // The type name must be assembly-qualified unless the type is in this assembly or
                // mscorlib. The value is compared as-is with Log2DBHelper's provider names, so for
                // DB logging it must match "Priralor.Connection.OracleDbProvider" exactly.
                return (IProvider)Activator.CreateInstance(Type.GetType( argProviderType ));
            }
            catch (Exception ex)
            {
                // Wraps any load failure, keeping the original as the inner exception.
                throw new Exception(string.Format("システム構成のデータベースの供給者[{0}]が見つかりません。", argProviderType), ex);
            }
        }

    }
}
