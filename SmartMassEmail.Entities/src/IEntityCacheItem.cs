/*
 * Declares internal settings for caching an entity with Enterprise Library Caching: how long it is
 * cached, its priority, its expiration and its refresh action.
 */
using System;
using System.Security;
using System.Xml.Serialization;
using Microsoft.Practices.EnterpriseLibrary.Caching;
namespace SmartMassEmail.Entities{
	internal interface IEntityCacheItem{
        
        TimeSpan EntityCacheDuration{get;set;}

        CacheItemPriority EntityCacheItemPriority{get;set;}
        
        ICacheItemExpiration EntityCacheItemExpiration{get;set;}
        
        ICacheItemRefreshAction EntityCacheItemRefreshAction{get;set;}
	}
}
