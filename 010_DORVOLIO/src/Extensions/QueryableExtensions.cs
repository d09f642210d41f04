using System.Linq;
using System.Linq.Expressions;

namespace DORVOLIO;

public static class QueryableExtensions
{
    /// <summary>
    /// Orders by the property of that name, descending when desc is set.
    /// </summary>
    public static IOrderedQueryable<T> OrderBy<T>(this IQueryable<T> source, string property, bool desc)
    {
        var parameter = Expression.Parameter(typeof(T), "a");
        var member = Expression.PropertyOrField(parameter, property);
        var keySelector = Expression.Lambda(member, parameter);
        var call = Expression.Call(typeof(Queryable), desc ? "OrderByDescending" : "OrderBy",
            new[] { typeof(T), member.Type }, source.Expression, Expression.Quote(keySelector));
        return (IOrderedQueryable<T>)source.Provider.CreateQuery<T>(call);
    }
}
