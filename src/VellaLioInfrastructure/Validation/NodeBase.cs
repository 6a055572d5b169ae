/*
 * Represents a node in a validation tree and builds dotted paths for it, and also provides static
 * helpers that run validators and rules either synchronously or asynchronously. Each node links to
 * its parent, and the path methods recurse up that chain; class-validator nodes add nothing to the
 * path, and a node with a set Index gets an index suffix. The helpers that take the esAsync flag
 * return a Task when the flag is true and return null after doing the work inline otherwise, so
 * callers must check for null before awaiting. The rule helpers record their outcome on the shared
 * ValidationResultBuilder against the given node.
 */
using System;
using System.Collections.Generic;
using System.Threading.Tasks;

namespace VellaLio.Infrastructure.Validation
{
    public class NodeBase
    {
        public readonly string Name;
        public string UserName;
        public readonly bool IsClassValidator;
        /// <summary>
        /// A value of -1 means the node has no index. Any value of 0 or more adds a "[n]" suffix to
        /// NodePath and an "(n)" suffix to UserPath.
        /// </summary>
        public int Index;
        protected NodeBase Parent;
        /// <summary>
        /// A blank or whitespace-only name throws ArgumentNullException. UserName starts out equal
        /// to Name and can be changed later.
        /// </summary>
        public NodeBase(string name, NodeBase parent, bool isClassValidator = false)
        {
            if (string.IsNullOrWhiteSpace(name))
            {
                throw new ArgumentNullException(nameof(name));
            }

            Name = UserName = name;
            Index = -1;
            Parent = parent;
            IsClassValidator = isClassValidator;
        }

        /// <summary>
        /// For example, a root "Order" with a child "Lines" at Index 2 gives "Order.Lines[2]". A
        /// class-validator node returns its parent's path unchanged, so its Index is ignored. A
        /// root node never gets an index suffix, and a root class validator returns "".
        /// </summary>
        public string NodePath()
        {
            if (Parent == null)
            {
                if (IsClassValidator)
                {
                    return "";
                }

                return Name;
            }

            string result;
            if (IsClassValidator)
            {
                return Parent.NodePath();
            }
            else
            {
                result = Parent.NodePath();
                if (result.Length > 0)
                {
                    result += ".";
                }

                result += Name;
            }

            if (Index >= 0)
            {
                result = $"{result}[{Index}]";
            }

            return result;
        }

        /// <summary>
        /// Follows the same rules as NodePath but uses UserName and parentheses instead of
        /// brackets. The same example as above gives "Order.Lines(2)".
        /// </summary>
        public string UserPath()
        {
            if (Parent == null)
            {
                if (IsClassValidator)
                {
                    return "";
                }

                return UserName;
            }

            string result;
            if (IsClassValidator)
            {
                return Parent.UserPath();
            }
            else
            {
                result = Parent.UserPath();
                if (result.Length > 0)
                {
                    result += ".";
                }

                result += UserName;
            }

            if (Index >= 0)
            {
                result = $"{result}({Index})";
            }

            return result;
        }

        /// <summary>
        /// A non-empty path gets a trailing colon, as in "Order.Lines[2]:". An empty path returns
        /// "Validation" with no colon.
        /// </summary>
        public string GeneralNodePath()
        {
            string result = NodePath();
            if (result.Length > 0)
            {
                return result + ":";
            }

            return "Validation";
        }

        internal string ParentGeneralNodePath()
        {
            // A node with no parent returns "General:".
            return Parent?.GeneralNodePath() ?? "General:";
        }

        protected string CombineSubNodePath(NodeBase subnode)
        {
            // Joins the two paths with "0@" between them.
            return NodePath() + "0@" + subnode.NodePath();
        }

        internal void SetParent(NodeBase parent)
        {
            // Only a class-validator node whose own ancestors produce an empty path passes this
            // check. Any named ordinary node always has a non-empty path.
            if (NodePath() != "")
            {
                throw new InvalidOperationException("This node cannot be the child of another node");
            }

            Parent = parent;
        }

        protected static Task Procesa_IValidator<TClass>(bool esAsync, IValidator<TClass> nodeValidator, TClass valueTClass, ValidationResultBuilder validationResult)
        {
            async Task ValidateAsync()
            {
                await nodeValidator.ValidateBaseAsync(valueTClass, validationResult);
            }

            if (esAsync)
            {
                return ValidateAsync();
            }

            nodeValidator.ValidateBase(valueTClass, validationResult);
            return null;
        }

        protected static Task Procesa_NodePropMulti<TClass>(bool esAsync, List<NodePropMulti<TClass>> multiPropNodes, TClass valueTClass, ValidationResultBuilder validationResult)
        {
            async Task ValidateAsync()
            {
                // The multi-property nodes are awaited one after another in list order, not at the
                // same time.
                foreach (NodePropMulti<TClass> x in multiPropNodes)
                {
                    await x.ValidateBaseAsync(valueTClass, validationResult);
                }
            }

            if (esAsync)
            {
                return ValidateAsync();
            }

            foreach (NodePropMulti<TClass> multiPropNode in multiPropNodes)
            {
                multiPropNode.ValidateBase(valueTClass, validationResult);
            }

            return null;
        }

        protected static Task Procesa_Lineas<TEnum, TLine>(bool esAsync, TEnum lineas, NodeClass<TLine, TLine> LineNode, ValidationResultBuilder validationResult) where TEnum : IEnumerable<TLine> where TLine : class
        {
            async Task ValidateAsync()
            {
                // The same node is reused for every item. Index is reset to 0 first and increased
                // after each item, so results recorded during an item carry that item's position.
                // After the loop, Index equals the item count.
                LineNode.Index = 0;
                foreach (TLine t in lineas)
                {
                    await LineNode.ValidateBaseAsync(t, validationResult);
                    LineNode.Index++;
                }
            }

            if (esAsync)
            {
                return ValidateAsync();
            }

            LineNode.Index = 0;
            foreach (TLine t in lineas)
            {
                LineNode.ValidateBase(t, validationResult);
                LineNode.Index++;
            }

            return null;
        }

        protected static void Procesa_IValidationRuleSimple<T>(IValidationRuleSimple<T> validationRuleSimple, T value, NodeBase node, ValidationResultBuilder validationResult)
        {
            Result result = validationRuleSimple.Validate(value);
            validationResult.SetError(result, node);
        }

        protected static void Procesa_IValidationRuleComplex<T>(IValidationRuleComplex<T> validationRuleComplex, T value, NodeBase node, ValidationResultBuilder validationResult)
        {
            validationRuleComplex.Validate(value, node, validationResult);
            // The complex rule writes its own errors into the builder. LasResult is then refreshed
            // from whatever the builder now holds for this node.
            validationResult.LasResult = validationResult.NodeResult(node);
        }

        protected static Task Procesa_IValidationRuleSimpleAsync<T>(IValidationRuleSimpleAsync<T> validationRuleSimpleAsync, T value, NodeBase node, ValidationResultBuilder validationResult)
        {
            async Task ValidateAsync()
            {
                Result result = await validationRuleSimpleAsync.ValidateAsync(value);
                validationResult.SetError(result, node);
            }
            // Unlike the flag-driven helpers, this one always returns a Task.
            return ValidateAsync();
        }

        protected static Task Procesa_IValidationRuleComplexAsync<T>(IValidationRuleComplexAsync<T> validationRuleComplexAsync, T value, NodeBase node, ValidationResultBuilder validationResult)
        {
            async Task ValidateAsync()
            {
                await validationRuleComplexAsync.ValidateAsync(value, node, validationResult);
                validationResult.LasResult = validationResult.NodeResult(node);
            }
            return ValidateAsync();
        }
    }
}
