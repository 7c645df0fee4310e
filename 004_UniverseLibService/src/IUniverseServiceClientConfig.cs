namespace UniverseLib.Service
{
    /// <summary>
    /// Configuration of the client for accessing Universe API
    /// </summary>
    public interface IUniverseServiceClientConfig
    {
        /// <summary>
        /// Gets the Ids Client ID
        /// </summary>
        /// <returns></returns>
        string GetClientId();

        /// <summary>
        /// Gets the Ids Client Secret
        /// </summary>
        /// <returns></returns>
        string GetClientSecret();

        /// <summary>
        /// Gets the Ids MetaData Address
        /// </summary>
        /// <returns></returns>
        string GetMetaDataAddress();

        /// <summary>
        /// Gets the Api Url
        /// </summary>
        /// <returns></returns>
        string GetApiUrl();
    }

}
