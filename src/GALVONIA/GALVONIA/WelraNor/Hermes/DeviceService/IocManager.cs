/*
 * Keeps at most one instance of T per Type key and lets callers add, look up, test and enumerate
 * those pairs.
 */
using System;
using System.Collections.Generic;
using System.Collections;

namespace GALVONIA.WelraNor.Hermes.DeviceService {
    internal class IocManager<T> : IEnumerable<KeyValuePair<Type, T>> {
        private IDictionary<Type, T> _instances = new Dictionary<Type, T>();

        /// <summary>
        /// Adding under a key that is already present replaces the earlier instance instead of
        /// throwing.
        /// </summary>
        public void AddInstance(Type iFace, T instance) {
            if (_instances.ContainsKey(iFace))
                _instances[iFace] = instance;
            else
                _instances.Add(iFace, instance);
        }

        /// <summary>
        /// A missing key yields default(T), which is null for reference types, rather than an
        /// exception.
        /// </summary>
        public T GetInstance(Type iFace) {
            if (_instances.ContainsKey(iFace))
                return _instances[iFace];
            else
                return default(T);
        }

        public bool Contains(Type iFace) {
            return _instances.ContainsKey(iFace);
        }

        /// <summary>
        /// Enumerates the underlying dictionary directly, so changing it during enumeration makes
        /// the enumerator throw.
        /// </summary>
        public IEnumerator<KeyValuePair<Type, T>> GetEnumerator() {
            return _instances.GetEnumerator();
        }

        System.Collections.IEnumerator IEnumerable.GetEnumerator() {
            return GetEnumerator();
        }
    }
}
