/*
 * Contract for data objects that save, delete and update themselves, reporting success.
 */
namespace obranex.gops.component.db
{
    public interface IDAO
    {
        bool Save();

        bool Delete();

        bool Update();
    }
}
