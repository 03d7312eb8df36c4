// Builds handlers of any event delegate type that record the arguments they receive, and sample
// arguments for calling a sink method, so one test can cover every event of an interface.
using System;
using System.Collections.Generic;
using System.Linq;
using System.Linq.Expressions;
using System.Reflection;

namespace InteropTests
{
    public class Recorder
    {
        public readonly List<object[]> Calls = new List<object[]>();

        public void Record(object[] args) { Calls.Add(args); }

        // A delegate of the given type whose body hands its arguments to Record.
        public Delegate Handler(Type delegateType)
        {
            ParameterExpression[] parameters = delegateType.GetMethod("Invoke").GetParameters()
                .Select(p => Expression.Parameter(p.ParameterType, p.Name)).ToArray();
            Expression body = Expression.Call(Expression.Constant(this), typeof(Recorder).GetMethod("Record"),
                Expression.NewArrayInit(typeof(object), parameters.Select(p => Expression.Convert(p, typeof(object)))));
            return Expression.Lambda(delegateType, body, parameters).Compile();
        }

        // Distinct values of each parameter's type, to show they arrive unchanged and in order.
        public static object[] SampleArguments(MethodInfo method)
        {
            return method.GetParameters().Select((p, i) => Sample(p.ParameterType.IsByRef ? p.ParameterType.GetElementType() : p.ParameterType, i)).ToArray();
        }

        private static object Sample(Type type, int index)
        {
            if (type == typeof(string)) return "arg" + index;
            if (type == typeof(bool)) return index % 2 == 0;
            if (type.IsEnum) return Enum.ToObject(type, index + 1);
            return Convert.ChangeType(index + 1, type);
        }
    }
}
