/*
 * Builds a string localizer for a resource type without a dependency-injection container, using a
 * resource-manager factory with default options and no logging.
 */
using Microsoft.Extensions.Localization;
using Microsoft.Extensions.Logging.Abstractions;
using Microsoft.Extensions.Options;

namespace VellaLio.Infrastructure.Localization;

public class LocalizationUtils
{
    public static IStringLocalizer<TResource> Build<TResource>()
    {
        // Each call creates a new factory, so localizers returned from separate calls share no
        // factory cache.
        return new StringLocalizer<TResource>(new ResourceManagerStringLocalizerFactory(
                                                  Options.Create(new LocalizationOptions()), NullLoggerFactory.Instance));
    }
}
