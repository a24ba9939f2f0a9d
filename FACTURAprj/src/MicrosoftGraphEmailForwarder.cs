using Microsoft.Graph;
using Microsoft.Identity.Client;
using System.Threading.Tasks;
using System; // Necesario para Console

// Clase para encapsular la lógica de Graph Email.
public class MicrosoftGraphEmailForwarder
{
    /// <summary>
    /// The constructor only writes a console line and holds no state.
    /// </summary>
    public MicrosoftGraphEmailForwarder()
    {
        Console.WriteLine("MicrosoftGraphEmailForwarder inicializado.");
    }

    /// <summary>
    /// Only checks its argument; a null client throws ArgumentNullException and nothing is
    /// forwarded.
    /// </summary>
    public async Task ForwardNotificationEmail(GraphServiceClient graphClient)
    {
        if (graphClient == null)
        {
            throw new ArgumentNullException(nameof(graphClient), "El cliente de Graph no puede ser nulo.");
        }
    }
}
