using System.Threading.Tasks;

namespace Pelvenor.CourseMaterialsPortal.Business.Tasks
{
    /// <summary>
    /// Takes a single request object, so every input a task needs belongs in TRequest.
    /// </summary>
    public interface ITaskAsync<TRequest, TResult>
    {
        /// <summary>
        /// Processes the specified request.
        /// </summary>
        /// <param name="request">The request to process.</param>
        /// <returns>TResult.</returns>
        Task<TResult> RunAsync(TRequest request);
    }
}
